' Exposes each column of a dt760_357 row as a typed property, so callers read and write the row by
' name instead of by column lookup. Every accessor fetches the cell with Me(column) and passes it,
' with the column's name, to a DataRowBase helper picked by type: GetFieldInt for integers,
' GetFieldString for codes and GetFieldlong for values. Columns come in code/value pairs, and each
' Long value also has a read-only overload whose Boolean goes straight to GetFieldlong, while the
' plain getter always passes False. The properties add no fields of their own, so all data stays
' in the underlying row. Option Strict Off lets implicit narrowing conversions and late binding
' compile here.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_357
    Inherits DataSetBase

#Region "  ROW: _760_357Row "

    Partial Public Class _760_357Row
        Inherits DataRowBase

        ''' <summary>
        ''' Reads and writes pass both the column and bridator name to the base helpers. Any handling of
        ''' null or missing values happens there, not in this row.
        ''' </summary>
        Public Property Sys_ProcessId() As Integer
            Get
                Return GetFieldInt(Me(dt760_357.Sys_ProcessIdColumn), dt760_357.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Every setter in this class, whatever its type, goes through this one SetField
                ' helper. The Integer, String or Long is handed over as is, so any conversion to
                ' the column's storage type happens there.
                SetField(Me(dt760_357.Sys_ProcessIdColumn), value, dt760_357.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as Sys_ProcessId. Any conversion of the stored cell to Integer
        ''' is done by GetFieldInt, not by this property.
        ''' </summary>
        Public Property Sys_UserNumber() As Integer
            Get
                Return GetFieldInt(Me(dt760_357.Sys_UserNumberColumn), dt760_357.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_357.Sys_UserNumberColumn), value, dt760_357.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Starts the first code/value pair. The code is read through GetFieldString, so whatever
        ''' string a missing cell yields is decided by that helper.
        ''' </summary>
        Public Property F31_VarAumCod70() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod70Column), dt760_357.F31_VarAumCod70Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod70Column), value, dt760_357.F31_VarAumCod70Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This getter hardcodes False, so F31_VarAumVal70 and F31_VarAumVal70(False) produce the
        ''' same result for the same cell.
        ''' </summary>
        Public Property F31_VarAumVal70() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal70Column), dt760_357.F31_VarAumVal70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal70Column), value, dt760_357.F31_VarAumVal70Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB allows a property to be overloaded by its parameter list, so this form can sit beside
        ''' the parameterless one. It has no setter, so writes must go through the parameterless
        ''' property. What the flag changes is decided entirely inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal70(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal70Column), dt760_357.F31_VarAumVal70Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod71 and Val71 are linked only by name and position. Nothing here ties the two columns
        ''' together or checks one against the other, so each can be set on its own.
        ''' </summary>
        Public Property F31_VarAumCod71() As String
            Get
                Return GetFieldString(Me(dt760_357.F31_VarAumCod71Column), dt760_357.F31_VarAumCod71Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F31_VarAumCod71Column), value, dt760_357.F31_VarAumCod71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading this property never passes True to GetFieldlong. Callers needing the flag must
        ''' use the indexed overload below.
        ''' </summary>
        Public Property F31_VarAumVal71() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal71Column), dt760_357.F31_VarAumVal71Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F31_VarAumVal71Column), value, dt760_357.F31_VarAumVal71Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the only path that can reach GetFieldlong with bolNegative set to True
        ''' for this column. Removing it would leave that behaviour unreachable for Val71.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal71(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F31_VarAumVal71Column), dt760_357.F31_VarAumVal71Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Opens the F55 group, which keeps the F31 shape: a string code column, a Long value
        ''' column and a read-only flagged overload of the value.
        ''' </summary>
        Public Property F55_VarDimCod91() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod91Column), dt760_357.F55_VarDimCod91Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F55_VarDimCod91Column), value, dt760_357.F55_VarDimCod91Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal91() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal91Column), dt760_357.F55_VarDimVal91Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F55_VarDimVal91Column), value, dt760_357.F55_VarDimVal91Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other overloads, this reads the same cell as F55_VarDimVal91. Only the flag
        ''' differs, so the two can disagree only through GetFieldlong's handling of True.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal91Column), dt760_357.F55_VarDimVal91Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F55_VarDimCod92() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod92Column), dt760_357.F55_VarDimCod92Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F55_VarDimCod92Column), value, dt760_357.F55_VarDimCod92Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal92() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal92Column), dt760_357.F55_VarDimVal92Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F55_VarDimVal92Column), value, dt760_357.F55_VarDimVal92Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new Cod/Val pair in this class needs all three members: the code property, the
        ''' read/write value property and this flagged read-only overload.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal92Column), dt760_357.F55_VarDimVal92Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F55_VarDimCod93() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod93Column), dt760_357.F55_VarDimCod93Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F55_VarDimCod93Column), value, dt760_357.F55_VarDimCod93Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal93() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal93Column), dt760_357.F55_VarDimVal93Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F55_VarDimVal93Column), value, dt760_357.F55_VarDimVal93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal93Column), dt760_357.F55_VarDimVal93Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Column objects and names are read from dt760_357 at every call and are not copied into
        ''' the row. A column renamed in dt760_357 is therefore picked up here without edits.
        ''' </summary>
        Public Property F55_VarDimCod94() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod94Column), dt760_357.F55_VarDimCod94Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F55_VarDimCod94Column), value, dt760_357.F55_VarDimCod94Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal94() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal94Column), dt760_357.F55_VarDimVal94Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F55_VarDimVal94Column), value, dt760_357.F55_VarDimVal94Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55_VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal94Column), dt760_357.F55_VarDimVal94Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The 87 pair is declared after 91–94. Declaration order has no bearing on how cells are
        ''' found, because each accessor looks up its own column directly.
        ''' </summary>
        Public Property F55_VarDimCod87() As String
            Get
                Return GetFieldString(Me(dt760_357.F55_VarDimCod87Column), dt760_357.F55_VarDimCod87Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_357.F55_VarDimCod87Column), value, dt760_357.F55_VarDimCod87Column.ColumnName)
            End Set
        End Property

        Public Property F55_VarDimVal87() As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal87Column), dt760_357.F55_VarDimVal87Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_357.F55_VarDimVal87Column), value, dt760_357.F55_VarDimVal87Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last flagged overload. Passing False here matches the F55_VarDimVal87 getter exactly.
        ''' </summary>
        Public ReadOnly Property F55_VarDimVal87(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_357.F55_VarDimVal87Column), dt760_357.F55_VarDimVal87Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

#End Region

End Class
