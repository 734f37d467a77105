' Stand-in for the Bridator framework's DataRowBase, which can't be had: the typed rows read and
' write their cells through these helpers.
' Reading: an empty cell (DBNull) reads as the type's empty value (0, "", False); bolNegative
' asks for the sign-inverted reading of a number.
' The first argument of GetFieldInt64 and GetFieldDec in their four-argument form is "" at
' every caller; the reading rests on the cell and the flag.
' Writing: SetField stores the value (Nothing as DBNull) into the cell argument, which the
' callers pass ByRef as Me(column), and into the named column when a name is given.
Imports System.Runtime.CompilerServices
Imports Microsoft.VisualBasic.CompilerServices

Namespace Bridator.Framework.Base.Serv_DefBase

    Public Class DataRowBase
        Inherits DataRow

        Protected Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Friend Shared Function ReadValue(ByVal cellValue As Object, ByVal type As Type, ByVal bolNegative As Boolean) As Object
            Dim value As Object
            If cellValue Is Nothing OrElse IsDBNull(cellValue) Then
                value = If(type Is GetType(String), "", Activator.CreateInstance(type))
            Else
                value = Conversions.ChangeType(cellValue, type)
            End If
            If bolNegative AndAlso type IsNot GetType(String) AndAlso type IsNot GetType(Boolean) AndAlso type IsNot GetType(Date) Then
                value = Conversions.ChangeType(Operators.NegateObject(value), type)
            End If
            Return value
        End Function

        Private Function ColumnType(ByVal columnName As String) As Type
            Return Me.Table.Columns(columnName).DataType
        End Function

#Region "GetField"
        Public Function GetField(ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Object
            Return ReadValue(cellValue, ColumnType(columnName), bolNegative)
        End Function

        Public Function GetField(Of T)(ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As T
            Return CType(ReadValue(cellValue, GetType(T), bolNegative), T)
        End Function

        Public Function GetFieldlong(ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(cellValue, GetType(Long), bolNegative)
        End Function

        Public Function GetFieldlong(Of T)(ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(cellValue, GetType(Long), bolNegative)
        End Function

        Public Function GetFieldlong(ByVal cellValue As Object, ByVal bolNegative As Boolean) As Long
            Return ReadValue(cellValue, GetType(Long), bolNegative)
        End Function

        Public Function GetFieldlong(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(Me(column), GetType(Long), bolNegative)
        End Function

        Public Function GetFieldlong(ByVal column As DataColumn, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(Me(column), GetType(Long), bolNegative)
        End Function

        Public Function GetFieldlong(ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(Me(columnName), GetType(Long), bolNegative)
        End Function

        Public Function GetFieldInt64(ByVal strPrefix As String, ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(cellValue, GetType(Long), bolNegative)
        End Function

        Public Function GetFieldInt64(ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Long
            Return ReadValue(cellValue, GetType(Long), bolNegative)
        End Function

        Public Function GetFieldInt(ByVal cellValue As Object, Optional ByVal columnName As String = Nothing) As Integer
            Return ReadValue(cellValue, GetType(Integer), False)
        End Function

        Public Function GetFieldInt(Of T)(ByVal cellValue As Object, ByVal columnName As String) As Integer
            Return ReadValue(cellValue, GetType(Integer), False)
        End Function

        Public Function GetFieldInt(ByVal column As DataColumn, Optional ByVal columnName As String = Nothing) As Integer
            Return ReadValue(Me(column), GetType(Integer), False)
        End Function

        Public Function GetFieldInt32(ByVal cellValue As Object, Optional ByVal columnName As String = Nothing) As Integer
            Return ReadValue(cellValue, GetType(Integer), False)
        End Function

        Public Function GetFieldShort(ByVal cellValue As Object, Optional ByVal columnName As String = Nothing) As Short
            Return ReadValue(cellValue, GetType(Short), False)
        End Function

        Public Function GetFieldShort(Of T)(ByVal cellValue As Object, ByVal columnName As String) As Short
            Return ReadValue(cellValue, GetType(Short), False)
        End Function

        Public Function GetFieldShort(ByVal column As DataColumn, Optional ByVal columnName As String = Nothing) As Short
            Return ReadValue(Me(column), GetType(Short), False)
        End Function

        Public Function GetFieldShort(ByVal columnName As String) As Short
            Return ReadValue(Me(columnName), GetType(Short), False)
        End Function

        Public Function GetFieldInt16(ByVal cellValue As Object, Optional ByVal columnName As String = Nothing) As Short
            Return ReadValue(cellValue, GetType(Short), False)
        End Function

        Public Function GetFieldDec(ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Decimal
            Return ReadValue(cellValue, GetType(Decimal), bolNegative)
        End Function

        Public Function GetFieldDec(ByVal strPrefix As String, ByVal cellValue As Object, ByVal columnName As String, Optional ByVal bolNegative As Boolean = False) As Decimal
            Return ReadValue(cellValue, GetType(Decimal), bolNegative)
        End Function

        Public Function GetFieldDec(ByVal column As DataColumn, Optional ByVal bolNegative As Boolean = False) As Decimal
            Return ReadValue(Me(column), GetType(Decimal), bolNegative)
        End Function

        Public Function GetFieldString(ByVal cellValue As Object, Optional ByVal columnName As String = Nothing) As String
            Return ReadValue(cellValue, GetType(String), False)
        End Function

        Public Function GetFieldString(Of T)(ByVal cellValue As Object, ByVal columnName As String) As String
            Return ReadValue(cellValue, GetType(String), False)
        End Function

        Public Function GetFieldString(ByVal cellValue As Object, ByVal length As Integer) As String
            Return Left(ReadValue(cellValue, GetType(String), False), length)
        End Function

        Public Function GetFieldString(ByVal column As DataColumn, Optional ByVal columnName As String = Nothing) As String
            Return ReadValue(Me(column), GetType(String), False)
        End Function
#End Region

#Region "SetField"
        Private Shared Function StoredValue(ByVal value As Object) As Object
            Return If(value Is Nothing, DBNull.Value, value)
        End Function

        Public Sub SetField(ByRef cellValue As Object, ByVal value As Object, ByVal columnName As String)
            cellValue = StoredValue(value)
            Me(columnName) = cellValue
        End Sub

        Public Sub SetField(Of T)(ByRef cellValue As Object, ByVal value As T, ByVal columnName As String)
            SetField(cellValue, CObj(value), columnName)
        End Sub

        Public Sub SetField(Of T)(ByRef cellValue As Object, ByVal value As T)
            cellValue = StoredValue(value)
        End Sub

        ' A String is cut to the column's width, which the caller gives as length.
        Public Sub SetField(Of T)(ByRef cellValue As Object, ByVal value As T, ByVal length As Integer)
            cellValue = StoredValue(value)
            If TypeOf cellValue Is String Then cellValue = Left(cellValue, length)
        End Sub

        Public Sub SetField(ByVal value As Object, ByVal columnName As String)
            Me(columnName) = StoredValue(value)
        End Sub

        Public Sub SetField(Of T)(ByVal column As DataColumn, ByVal value As T)
            Me(column) = StoredValue(value)
        End Sub
#End Region

    End Class

    Public Module DataColumnExtensions
        ''' <summary>The sign-inverted reading of an empty cell of the column: its default value, or the type's empty value when it has none.</summary>
        <Extension()>
        Public Function NegativeDefault(ByVal column As DataColumn) As Object
            Return DataRowBase.ReadValue(column.DefaultValue, column.DataType, True)
        End Function
    End Module

End Namespace
