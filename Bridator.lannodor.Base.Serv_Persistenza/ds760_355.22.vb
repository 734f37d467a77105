' Gives typed access to one row of the ds760_355 data set: each property maps to one column of
' dt760_355, reads go through the base row's GetFieldString or GetFieldlong helpers, and writes go
' through its generic SetField. Code fields are strings. Amounts and totals are Long values, and
' each Long field also has a read-only overload that takes a bolNegative flag and passes it
' straight to GetFieldlong. Every accessor indexes the row by the column object itself and also
' passes that column's ColumnName, so each column member of dt760_355 must be set before its
' property is used, or reading ColumnName throws. The row class keeps no fields of its own; all
' state lives in the underlying DataRow cells. The row class is marked DebuggerStepThrough, so the
' debugger steps over these accessors instead of into them.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
    Inherits DataSetBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_355Row
        Inherits DataRowBase

        ''' <summary>
        ''' Seven properties follow this same string pattern: a getter through GetFieldString and a
        ''' setter through SetField(Of String), with no overload.
        ''' </summary>
        Public Property F102CodB() As String
            Get
                ' Me(column) returns the raw cell as Object, which can be DBNull, so conversion to
                ' String is left to GetFieldString; the column name is handed over alongside the
                ' value.
                Return Me.GetFieldString(Me(dt760_355.F102CodBColumn), dt760_355.F102CodBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value first, then the new value, then the
                ' column name; every setter in the class keeps this argument order.
                Me.SetField(Of String)(Me(dt760_355.F102CodBColumn), Value, dt760_355.F102CodBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This plain amount getter behaves the same as calling the overload below with bolNegative
        ''' set to False.
        ''' </summary>
        Public Property F102ImpB() As Long
            Get
                ' The literal False fixes the flag for every plain read; callers who need the
                ' other setting must read through the parameterised overload.
                Return GetFieldlong(Me(dt760_355.F102ImpBColumn), dt760_355.F102ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the parameterless property has a setter, so bolNegative can affect reading
                ' but never writing.
                Me.SetField(Of Long)(Me(dt760_355.F102ImpBColumn), Value, dt760_355.F102ImpBColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB accepts this overload because its parameter list differs from F102ImpB(); it is
        ''' ReadOnly, so row.F102ImpB(True) can be read but not assigned.
        ''' </summary>
        Public ReadOnly Property F102ImpB(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so row.F102ImpB(False) and row.F102ImpB end in
                ' the same GetFieldlong call and return the same value.
                Return GetFieldlong(Me(dt760_355.F102ImpBColumn), dt760_355.F102ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same string pattern as F102CodB, bound to F102CodCColumn; in the F102 group each Cod
        ''' property sits next to the Imp property with the same letter.
        ''' </summary>
        Public Property F102CodC() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F102CodCColumn), dt760_355.F102CodCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt760_355.F102CodCColumn), Value, dt760_355.F102CodCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the amount that pairs with F102CodC and is read and written like F102ImpB.
        ''' </summary>
        Public Property F102ImpC() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F102ImpCColumn), dt760_355.F102ImpCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F102ImpCColumn), Value, dt760_355.F102ImpCColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads F102ImpCColumn with the caller's flag instead of the fixed False.
        ''' </summary>
        Public ReadOnly Property F102ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F102ImpCColumn), dt760_355.F102ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last lettered code of the F102 group, so the group has letters B, C and D.
        ''' </summary>
        Public Property F102CodD() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F102CodDColumn), dt760_355.F102CodDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt760_355.F102CodDColumn), Value, dt760_355.F102CodDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This amount pairs with F102CodD and follows the same Long pattern.
        ''' </summary>
        Public Property F102ImpD() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F102ImpDColumn), dt760_355.F102ImpDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F102ImpDColumn), Value, dt760_355.F102ImpDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F102ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F102ImpDColumn), dt760_355.F102ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F102 has its own column, separate from the lettered pairs above, and follows the Long
        ''' getter, setter and overload pattern.
        ''' </summary>
        Public Property F102() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F102Column), dt760_355.F102Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F102Column), Value, dt760_355.F102Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Because this overload differs from F102() only by its parameter, callers must write
        ''' F102(True) or F102(False) to reach it.
        ''' </summary>
        Public ReadOnly Property F102(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F102Column), dt760_355.F102Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The F103 group repeats the F102 layout but starts at letter A, so it has four code and
        ''' amount pairs, A to D.
        ''' </summary>
        Public Property F103CodA() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F103CodAColumn), dt760_355.F103CodAColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt760_355.F103CodAColumn), Value, dt760_355.F103CodAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The A amount for F103 is read with the flag False and written through SetField(Of Long),
        ''' like every other Long property here.
        ''' </summary>
        Public Property F103ImpA() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpAColumn), dt760_355.F103ImpAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F103ImpAColumn), Value, dt760_355.F103ImpAColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F103ImpA(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpAColumn), dt760_355.F103ImpAColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F103CodB() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F103CodBColumn), dt760_355.F103CodBColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt760_355.F103CodBColumn), Value, dt760_355.F103CodBColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each lettered amount uses its own column, so setting F103ImpB leaves F103ImpA, C and D
        ''' unchanged.
        ''' </summary>
        Public Property F103ImpB() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpBColumn), dt760_355.F103ImpBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F103ImpBColumn), Value, dt760_355.F103ImpBColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F103ImpB(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpBColumn), dt760_355.F103ImpBColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F103CodC() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F103CodCColumn), dt760_355.F103CodCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt760_355.F103CodCColumn), Value, dt760_355.F103CodCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern, bound to F103ImpCColumn.
        ''' </summary>
        Public Property F103ImpC() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpCColumn), dt760_355.F103ImpCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F103ImpCColumn), Value, dt760_355.F103ImpCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F103ImpC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpCColumn), dt760_355.F103ImpCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F103CodD() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F103CodDColumn), dt760_355.F103CodDColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dt760_355.F103CodDColumn), Value, dt760_355.F103CodDColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last lettered amount of the F103 group.
        ''' </summary>
        Public Property F103ImpD() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpDColumn), dt760_355.F103ImpDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F103ImpDColumn), Value, dt760_355.F103ImpDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F103ImpD(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103ImpDColumn), dt760_355.F103ImpDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F103 is a separate column beside its lettered pairs; nothing in this class derives it
        ''' from F103ImpA to F103ImpD.
        ''' </summary>
        Public Property F103() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103Column), dt760_355.F103Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F103Column), Value, dt760_355.F103Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F103(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F103Column), dt760_355.F103Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F104 and F105 are standalone Long columns with no matching code property.
        ''' </summary>
        Public Property F104() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F104Column), dt760_355.F104Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F104Column), Value, dt760_355.F104Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F104(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F104Column), dt760_355.F104Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same Long pattern, bound to F105Column.
        ''' </summary>
        Public Property F105() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F105Column), dt760_355.F105Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F105Column), Value, dt760_355.F105Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F105(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F105Column), dt760_355.F105Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Columns c1 and c2 of F118 carry the _Tot suffix while c3 and c4 do not; each is still a
        ''' plain stored column with no summing here.
        ''' </summary>
        Public Property F118_c1_Tot() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c1_TotColumn), dt760_355.F118_c1_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning this value recomputes no other F118 column, because each setter writes
                ' only its own cell.
                Me.SetField(Of Long)(Me(dt760_355.F118_c1_TotColumn), Value, dt760_355.F118_c1_TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F118_c1_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c1_TotColumn), dt760_355.F118_c1_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F118_c2_Tot() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c2_TotColumn), dt760_355.F118_c2_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F118_c2_TotColumn), Value, dt760_355.F118_c2_TotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload forwards the caller's flag for the c2 total.
        ''' </summary>
        Public ReadOnly Property F118_c2_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c2_TotColumn), dt760_355.F118_c2_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This c3 column is stored and read exactly like the totals above it, despite having no
        ''' _Tot suffix.
        ''' </summary>
        Public Property F118_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c3Column), dt760_355.F118_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F118_c3Column), Value, dt760_355.F118_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F118_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c3Column), dt760_355.F118_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the last accessor of the row. Adding a column means adding a matching column
        ''' member on dt760_355 and a property built on this same getter, setter and overload
        ''' pattern.
        ''' </summary>
        Public Property F118_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c4Column), dt760_355.F118_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_355.F118_c4Column), Value, dt760_355.F118_c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload on F118_c4Column closes the row class.
        ''' </summary>
        Public ReadOnly Property F118_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F118_c4Column), dt760_355.F118_c4Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
