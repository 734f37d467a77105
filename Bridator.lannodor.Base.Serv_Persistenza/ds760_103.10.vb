' Typed accessors for a partial row class of the ds760_103 dataset, mapping each column exposed by
' dt760_103 onto a Visual Basic property. Getters pass the row's current cell value and the
' column's name to a base-class helper picked by the property type: GetFieldlong, GetFieldString,
' GetFieldShort or GetFieldInt. Setters pass the cell, the new value and the column name to
' SetField. The four FC75 columns also get a read-only overload that takes a Boolean and forwards
' it to GetFieldlong, while their parameterless getters forward False. Option Strict Off permits
' implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_103
    Inherits DataSetBase

    Partial Public Class _760_103Row
        Inherits DataRowBase

        ''' <summary>
        ''' FC75c1 appears here only in its flagged read-only form, so this file gives callers no
        ''' setter for it; the flag goes to GetFieldlong unchanged.
        ''' </summary>
        Public ReadOnly Property FC75c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer, so the cell's current value is read before
                ' the helper sees it, with the column name passed alongside for the helper's use.
                Return GetFieldlong(Me(dt760_103.FC75c1Column), dt760_103.FC75c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FC75c2() As Long
            Get
                ' Passing False makes this getter return the same result as FC75c2(False).
                Return GetFieldlong(Me(dt760_103.FC75c2Column), dt760_103.FC75c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell value as it stands, the new value and the column
                ' name, so any comparison or conversion of the value happens in the base class
                ' rather than here.
                SetField(Me(dt760_103.FC75c2Column), value, dt760_103.FC75c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the read-write property above only by bridator parameter. Callers
        ''' choose it by supplying the flag.
        ''' </summary>
        Public ReadOnly Property FC75c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC75c2Column), dt760_103.FC75c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FC75c3 and FC75c4 repeat the FC75c2 pattern: a read-write property with the flag fixed
        ''' to False, plus a flagged read-only overload.
        ''' </summary>
        Public Property FC75c3() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC75c3Column), dt760_103.FC75c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC75c3Column), value, dt760_103.FC75c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FC75c3(True) and FC75c3 differ only in the Boolean handed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property FC75c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC75c3Column), dt760_103.FC75c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FC75c4() As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC75c4Column), dt760_103.FC75c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_103.FC75c4Column), value, dt760_103.FC75c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property FC75c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_103.FC75c4Column), dt760_103.FC75c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String columns are read through GetFieldString, called here without a flag, so none of
        ''' these properties has a flagged overload.
        ''' </summary>
        Public Property BarrConfA() As String
            Get
                Return GetFieldString(Me(dt760_103.BarrConfAColumn), dt760_103.BarrConfAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.BarrConfAColumn), value, dt760_103.BarrConfAColumn.ColumnName)
            End Set
        End Property

        Public Property BarrCongruiA() As String
            Get
                Return GetFieldString(Me(dt760_103.BarrCongruiAColumn), dt760_103.BarrCongruiAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.BarrCongruiAColumn), value, dt760_103.BarrCongruiAColumn.ColumnName)
            End Set
        End Property

        Public Property DatPeriziaA() As String
            Get
                Return GetFieldString(Me(dt760_103.DatPeriziaAColumn), dt760_103.DatPeriziaAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.DatPeriziaAColumn), value, dt760_103.DatPeriziaAColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeAttA() As String
            Get
                Return GetFieldString(Me(dt760_103.CognomeAttAColumn), dt760_103.CognomeAttAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.CognomeAttAColumn), value, dt760_103.CognomeAttAColumn.ColumnName)
            End Set
        End Property

        Public Property NomeAttA() As String
            Get
                Return GetFieldString(Me(dt760_103.NomeAttAColumn), dt760_103.NomeAttAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.NomeAttAColumn), value, dt760_103.NomeAttAColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisAttA() As String
            Get
                Return GetFieldString(Me(dt760_103.CodFisAttAColumn), dt760_103.CodFisAttAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.CodFisAttAColumn), value, dt760_103.CodFisAttAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumFCFiglio is the only Short column in this file, so it is the only one read through
        ''' GetFieldShort.
        ''' </summary>
        Public Property NumFCFiglio() As Short
            Get
                Return GetFieldShort(Me(dt760_103.NumFCFiglioColumn), dt760_103.NumFCFiglioColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_103.NumFCFiglioColumn), value, dt760_103.NumFCFiglioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is stored as a String, unlike Sys_Identity and Sys_NumDic, which are Integer.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_103.Sys_NumArcColumn), dt760_103.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_103.Sys_NumArcColumn), value, dt760_103.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are read through GetFieldInt, and their setters pass any
        ''' value straight to SetField with no check in this class.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_103.Sys_IdentityColumn), dt760_103.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_103.Sys_IdentityColumn), value, dt760_103.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_103.Sys_NumDicColumn), dt760_103.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_103.Sys_NumDicColumn), value, dt760_103.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
