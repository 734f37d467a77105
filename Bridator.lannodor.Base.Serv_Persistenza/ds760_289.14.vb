' Typed accessors for one row of the dataset's 760_289 table, partly defined here, with each
' property tied to one column. Every getter reads the cell through the row's indexer and hands it,
' with the column's name, to a conversion helper from DataRowBase. Every setter passes the current
' cell, the new value and the column name to SetField. The row reaches its column objects through
' dt760_289, so these properties rely on that member being set.
Option Strict Off
Option Explicit On

Imports System

Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_289
    Inherits DataSetBase
    
    Partial Public Class _760_289Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The parameterless getter always passes False as the last argument to GetFieldlong, so
        ''' row.NC1 matches row.NC1(False) below.
        ''' </summary>
        Public Property NC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC1Column), Me.dt760_289.NC1Column.ColumnName, False)
            End Get
            Set
                ' SetField gets the cell's current content before the new value, and the column
                ' name after it, rather than a plain assignment through the indexer.
                Me.SetField(Me(Me.dt760_289.NC1Column), value, Me.dt760_289.NC1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload shares the name NC1 and differs only by its Boolean parameter,
        ''' so VB picks it whenever an argument is given. For example, row.NC1(True) forwards True
        ''' to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property [NC1](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC1Column), Me.dt760_289.NC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC2Column), Me.dt760_289.NC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NC2Column), value, Me.dt760_289.NC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [NC2](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC2Column), Me.dt760_289.NC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NC3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC3Column), Me.dt760_289.NC3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NC3Column), value, Me.dt760_289.NC3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [NC3](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC3Column), Me.dt760_289.NC3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NC4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC4Column), Me.dt760_289.NC4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.NC4Column), value, Me.dt760_289.NC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property [NC4](ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_289.NC4Column), Me.dt760_289.NC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Integer columns read through GetFieldInt, which takes no Boolean flag. For that
        ''' reason the Sys_ properties have no parameterized overload.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_289.Sys_IdentityColumn), Me.dt760_289.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.Sys_IdentityColumn), value, Me.dt760_289.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_289.Sys_ProcessIdColumn), Me.dt760_289.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_289.Sys_ProcessIdColumn), value, Me.dt760_289.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_289.Sys_UserNumberColumn), Me.dt760_289.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                ' The Sys_ setters use the same SetField call as the Long columns, so the Integer
                ' value is passed in the same way.
                Me.SetField(Me(Me.dt760_289.Sys_UserNumberColumn), value, Me.dt760_289.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
