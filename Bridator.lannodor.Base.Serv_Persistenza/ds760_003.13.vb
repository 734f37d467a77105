' Gives typed read and write access to pairs of string codes and Int64 amounts in one row of the
' ds760_003 data set, plus one total amount. Each getter takes the row's current cell for a
' column, found through dt760_003, and passes it to a shared base helper. Codes go to
' GetFieldString and amounts go to GetFieldlong, and the getter returns what that helper gives
' back. Each setter passes the new value and the column name to SetField, so conversion and
' storage rules live in the base row class, not here. The properties share no state except the row
' itself, and they can be called in any order.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_003
    Inherits DataSetBase

    Partial Public Class _760_003Row
        Inherits DataRowBase

        ''' <summary>
        ''' The optional bolNegative makes this a parameterized property, so callers may write
        ''' either row.VarAumVal18 or row.VarAumVal18(True). Both forms name the same column, and
        ''' only the getter makes use of the flag.
        ''' </summary>
        Public Property VarAumVal18(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' The cell read through the row's default indexer Me(column) is passed on raw,
                ' along with the column name and the caller's flag, so any null or sign handling
                ' is decided inside GetFieldlong, not here.
                VarAumVal18 = GetFieldlong(Me(dt760_003.VarAumVal18Column), dt760_003.VarAumVal18Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                ' The flag is in scope here but is not passed on, so row.VarAumVal18(True) = 5 and
                ' row.VarAumVal18 = 5 both end in the same SetField call with 5.
                SetField(Me(dt760_003.VarAumVal18Column), Value, dt760_003.VarAumVal18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Codes are strings read through GetFieldString, which takes no sign flag. Keep a code and
        ''' bridator matching amount in step when changing either.
        ''' </summary>
        Public Property VarAumCod24() As String
            Get
                VarAumCod24 = GetFieldString(Me(dt760_003.VarAumCod24Column), dt760_003.VarAumCod24Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Code writes use the same SetField call as amount writes; only the type of Value
                ' differs, String here against Int64 for the amounts.
                SetField(Me(dt760_003.VarAumCod24Column), Value, dt760_003.VarAumCod24Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal24(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' When the caller gives no argument the flag is False, and the flag is the only
                ' input that can differ between two reads of this same column.
                VarAumVal24 = GetFieldlong(Me(dt760_003.VarAumVal24Column), dt760_003.VarAumVal24Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal24Column), Value, dt760_003.VarAumVal24Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod25() As String
            Get
                VarAumCod25 = GetFieldString(Me(dt760_003.VarAumCod25Column), dt760_003.VarAumCod25Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod25Column), Value, dt760_003.VarAumCod25Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal25(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal25 = GetFieldlong(Me(dt760_003.VarAumVal25Column), dt760_003.VarAumVal25Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal25Column), Value, dt760_003.VarAumVal25Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod27() As String
            Get
                VarAumCod27 = GetFieldString(Me(dt760_003.VarAumCod27Column), dt760_003.VarAumCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod27Column), Value, dt760_003.VarAumCod27Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal27(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal27 = GetFieldlong(Me(dt760_003.VarAumVal27Column), dt760_003.VarAumVal27Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal27Column), Value, dt760_003.VarAumVal27Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod28() As String
            Get
                VarAumCod28 = GetFieldString(Me(dt760_003.VarAumCod28Column), dt760_003.VarAumCod28Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod28Column), Value, dt760_003.VarAumCod28Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod29() As String
            Get
                VarAumCod29 = GetFieldString(Me(dt760_003.VarAumCod29Column), dt760_003.VarAumCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod29Column), Value, dt760_003.VarAumCod29Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The result is assigned to the property name, which acts as the getter's return variable,
        ''' so the caller receives exactly what GetFieldlong returned.
        ''' </summary>
        Public Property VarAumVal29(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal29 = GetFieldlong(Me(dt760_003.VarAumVal29Column), dt760_003.VarAumVal29Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal29Column), Value, dt760_003.VarAumVal29Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod30() As String
            Get
                VarAumCod30 = GetFieldString(Me(dt760_003.VarAumCod30Column), dt760_003.VarAumCod30Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod30Column), Value, dt760_003.VarAumCod30Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal30(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal30 = GetFieldlong(Me(dt760_003.VarAumVal30Column), dt760_003.VarAumVal30Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal30Column), Value, dt760_003.VarAumVal30Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod31() As String
            Get
                VarAumCod31 = GetFieldString(Me(dt760_003.VarAumCod31Column), dt760_003.VarAumCod31Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod31Column), Value, dt760_003.VarAumCod31Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal31(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal31 = GetFieldlong(Me(dt760_003.VarAumVal31Column), dt760_003.VarAumVal31Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal31Column), Value, dt760_003.VarAumVal31Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod32() As String
            Get
                VarAumCod32 = GetFieldString(Me(dt760_003.VarAumCod32Column), dt760_003.VarAumCod32Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod32Column), Value, dt760_003.VarAumCod32Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal32(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal32 = GetFieldlong(Me(dt760_003.VarAumVal32Column), dt760_003.VarAumVal32Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal32Column), Value, dt760_003.VarAumVal32Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod33() As String
            Get
                VarAumCod33 = GetFieldString(Me(dt760_003.VarAumCod33Column), dt760_003.VarAumCod33Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod33Column), Value, dt760_003.VarAumCod33Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal33(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' The amount is held as a whole Int64, and nothing in this class scales or rounds
                ' it before it is stored or after it is read.
                VarAumVal33 = GetFieldlong(Me(dt760_003.VarAumVal33Column), dt760_003.VarAumVal33Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal33Column), Value, dt760_003.VarAumVal33Column.ColumnName)
            End Set
        End Property
        Public Property VarAumCod34() As String
            Get
                VarAumCod34 = GetFieldString(Me(dt760_003.VarAumCod34Column), dt760_003.VarAumCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod34Column), Value, dt760_003.VarAumCod34Column.ColumnName)
            End Set
        End Property
        Public Property VarAumVal34(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal34 = GetFieldlong(Me(dt760_003.VarAumVal34Column), dt760_003.VarAumVal34Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal34Column), Value, dt760_003.VarAumVal34Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The suffix 99 breaks the run of numbers, but this code takes the same read and write
        ''' path as every other code property here.
        ''' </summary>
        Public Property VarAumCod99() As String
            Get
                VarAumCod99 = GetFieldString(Me(dt760_003.VarAumCod99Column), dt760_003.VarAumCod99Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_003.VarAumCod99Column), Value, dt760_003.VarAumCod99Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like the other amounts, this property reads and writes only its own column, so changing
        ''' it leaves every other column in the row as it was.
        ''' </summary>
        Public Property VarAumVal99(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                VarAumVal99 = GetFieldlong(Me(dt760_003.VarAumVal99Column), dt760_003.VarAumVal99Column.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_003.VarAumVal99Column), Value, dt760_003.VarAumVal99Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This total is read and written like any single amount. Nothing in this class sums the
        ''' numbered amounts into it, so keeping it equal to any total is up to the code that sets
        ''' it.
        ''' </summary>
        Public Property AltreVarAumTOT(Optional ByVal bolNegative As Boolean = False) As Int64
            Get
                ' A flag passed here affects only this read. Every other amount is read with bridator
                ' own call and bridator own flag.
                AltreVarAumTOT = GetFieldlong(Me(dt760_003.AltreVarAumTOTColumn), dt760_003.AltreVarAumTOTColumn.ColumnName, bolNegative)
            End Get
            Set(ByVal Value As Int64)
                ' The column name goes to SetField here just as it goes to GetFieldlong in the
                ' getter, so every read and write of this column passes the same name to the base
                ' helpers.
                SetField(Me(dt760_003.AltreVarAumTOTColumn), Value, dt760_003.AltreVarAumTOTColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
