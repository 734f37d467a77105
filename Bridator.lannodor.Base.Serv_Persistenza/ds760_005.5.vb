' Maps the cells of one row of the dt760_005 table onto typed properties, so callers never index
' the DataRow or convert its Object values themselves. Int64 columns fall into four groups
' (PerdLimit, PerdLimitB, PerdPiena, PerdPienaB), each with SIIQ, Ires, Magg and AddIres members.
' Most of these pair a read-write property with a read-only overload that takes bolNegative.
' String columns hold S45Cessione and four numbered S45CodFis values. The properties keep no state
' of their own: each get or set goes straight to the row through the DataRowBase helpers, so two
' reads of one property differ only if the cell changed in between.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel


Partial Public Class ds760_005
    Inherits DataSetBase

    Partial Public Class _760_005Row
        Inherits DataRowBase



#Region "Lettere"

        ''' <summary>
        ''' Read-only overload of PerdLimit_SIIQ. It passes bolNegative unchanged to GetFieldlong as
        ''' a third argument, so GetFieldlong alone decides how the flag shapes the returned Int64.
        ''' </summary>
        Public ReadOnly Property PerdLimit_SIIQ(bolNegative As Boolean) As Int64
            Get
                ' Me(column) is the standard DataRow indexer, so the helper gets the raw Object,
                ' which is DBNull.Value for an empty cell. The column name goes along so the
                ' helper has both the value and its column.
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_SIIQColumn), dt760_005.PerdLimit_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VB lets a property be overloaded by its parameter list. PerdLimit_Ires with no arguments
        ''' resolves here, and PerdLimit_Ires(True or False) resolves to the read-only overload
        ''' below, though both read the same cell.
        ''' </summary>
        Public Property PerdLimit_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_IresColumn), dt760_005.PerdLimit_IresColumn.ColumnName)
            End Get
            Set(value As Int64)
                ' SetField(Of Int64) receives the current cell content, the new value and the
                ' column name, and the base class decides how the row is updated. For example,
                ' PerdLimit_Ires = 1500 hands the old cell, 1500 and this column's name to
                ' SetField.
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimit_IresColumn), value, dt760_005.PerdLimit_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same PerdLimit_IresColumn cell as the property above. Changing one of the two
        ''' column references without the other would make the overloads read different cells.
        ''' </summary>
        Public ReadOnly Property PerdLimit_Ires(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_IresColumn), dt760_005.PerdLimit_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' PerdLimit_Magg follows the same get/set pair as PerdLimit_Ires, bound to
        ''' PerdLimit_MaggColumn. A value set here is read back by both the parameterless getter and
        ''' the bolNegative overload.
        ''' </summary>
        Public Property PerdLimit_Magg() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_MaggColumn), dt760_005.PerdLimit_MaggColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimit_MaggColumn), value, dt760_005.PerdLimit_MaggColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False or True selects only the third argument to GetFieldlong. The cell and
        ''' column name are identical to those of the parameterless getter.
        ''' </summary>
        Public ReadOnly Property PerdLimit_Magg(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_MaggColumn), dt760_005.PerdLimit_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The AddIres member of the PerdLimit group uses PerdLimit_AddIresColumn for the getter,
        ''' the setter and the overload below. A rename of that column must be applied in all three
        ''' places.
        ''' </summary>
        Public Property PerdLimit_AddIres() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_AddIresColumn), dt760_005.PerdLimit_AddIresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimit_AddIresColumn), value, dt760_005.PerdLimit_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimit_AddIres(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimit_AddIresColumn), dt760_005.PerdLimit_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PerdLimitB group mirrors PerdLimit with its own columns, so writing PerdLimitB_SIIQ
        ''' leaves PerdLimit_SIIQ's cell untouched. Here the SIIQ member has both the read-write
        ''' property and the read-only overload.
        ''' </summary>
        Public Property PerdLimitB_SIIQ() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_SIIQColumn), dt760_005.PerdLimitB_SIIQColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimitB_SIIQColumn), value, dt760_005.PerdLimitB_SIIQColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same GetFieldlong call as the getter above, with bolNegative added as the last argument.
        ''' </summary>
        Public ReadOnly Property PerdLimitB_SIIQ(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_SIIQColumn), dt760_005.PerdLimitB_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to PerdLimitB_IresColumn. Copying a property block from another group requires
        ''' changing all three column references, or the getter and setter drift apart.
        ''' </summary>
        Public Property PerdLimitB_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_IresColumn), dt760_005.PerdLimitB_IresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimitB_IresColumn), value, dt760_005.PerdLimitB_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_Ires(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_IresColumn), dt760_005.PerdLimitB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 is fixed by SetField(Of Int64), so a caller holding an Integer widens implicitly.
        ''' A Decimal or Double passes through an implicit conversion that Option Strict Off allows
        ''' here.
        ''' </summary>
        Public Property PerdLimitB_Magg() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_MaggColumn), dt760_005.PerdLimitB_MaggColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimitB_MaggColumn), value, dt760_005.PerdLimitB_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_Magg(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_MaggColumn), dt760_005.PerdLimitB_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last member of the PerdLimitB group. Its getter, setter and overload all use
        ''' PerdLimitB_AddIresColumn.
        ''' </summary>
        Public Property PerdLimitB_AddIres() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_AddIresColumn), dt760_005.PerdLimitB_AddIresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdLimitB_AddIresColumn), value, dt760_005.PerdLimitB_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdLimitB_AddIres(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdLimitB_AddIresColumn), dt760_005.PerdLimitB_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The PerdPiena group uses the same GetFieldlong/SetField pattern as the PerdLimit groups,
        ''' over a separate set of four columns.
        ''' </summary>
        Public Property PerdPiena_SIIQ() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_SIIQColumn), dt760_005.PerdPiena_SIIQColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPiena_SIIQColumn), value, dt760_005.PerdPiena_SIIQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_SIIQ(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_SIIQColumn), dt760_005.PerdPiena_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes PerdPiena_IresColumn. A value set here is visible through both
        ''' PerdPiena_Ires and PerdPiena_Ires(bolNegative), because both read that one cell.
        ''' </summary>
        Public Property PerdPiena_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_IresColumn), dt760_005.PerdPiena_IresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPiena_IresColumn), value, dt760_005.PerdPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_Ires(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_IresColumn), dt760_005.PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same structure as PerdPiena_Ires, bound to PerdPiena_MaggColumn.
        ''' </summary>
        Public Property PerdPiena_Magg() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_MaggColumn), dt760_005.PerdPiena_MaggColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPiena_MaggColumn), value, dt760_005.PerdPiena_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_Magg(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_MaggColumn), dt760_005.PerdPiena_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Closes the PerdPiena group. Its getter, setter and overload use PerdPiena_AddIresColumn.
        ''' </summary>
        Public Property PerdPiena_AddIres() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_AddIresColumn), dt760_005.PerdPiena_AddIresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPiena_AddIresColumn), value, dt760_005.PerdPiena_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPiena_AddIres(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPiena_AddIresColumn), dt760_005.PerdPiena_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The B variant of the full losses has the same pattern. Bridator values are stored apart from
        ''' PerdPiena_* and apart from both limited sets.
        ''' </summary>
        Public Property PerdPienaB_SIIQ() As Int64
            Get
                ' The getter of the B variant reads only PerdPienaB_SIIQColumn, so its result does
                ' not depend on any PerdPiena_* value.
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_SIIQColumn), dt760_005.PerdPienaB_SIIQColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPienaB_SIIQColumn), value, dt760_005.PerdPienaB_SIIQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_SIIQ(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_SIIQColumn), dt760_005.PerdPienaB_SIIQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to PerdPienaB_IresColumn in the getter, the setter and the overload below.
        ''' </summary>
        Public Property PerdPienaB_Ires() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_IresColumn), dt760_005.PerdPienaB_IresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPienaB_IresColumn), value, dt760_005.PerdPienaB_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_Ires(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_IresColumn), dt760_005.PerdPienaB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern over PerdPienaB_MaggColumn. Its bolNegative overload follows the same rule
        ''' as the others: the flag goes only to GetFieldlong.
        ''' </summary>
        Public Property PerdPienaB_Magg() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_MaggColumn), dt760_005.PerdPienaB_MaggColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPienaB_MaggColumn), value, dt760_005.PerdPienaB_MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_Magg(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_MaggColumn), dt760_005.PerdPienaB_MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last Int64 member in the region. Its getter, setter and overload all point to
        ''' PerdPienaB_AddIresColumn.
        ''' </summary>
        Public Property PerdPienaB_AddIres() As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_AddIresColumn), dt760_005.PerdPienaB_AddIresColumn.ColumnName)
            End Get
            Set(value As Int64)
                Me.SetField(Of Int64)(Me(dt760_005.PerdPienaB_AddIresColumn), value, dt760_005.PerdPienaB_AddIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerdPienaB_AddIres(bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPienaB_AddIresColumn), dt760_005.PerdPienaB_AddIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The string columns use GetFieldString and SetField(Of String) instead of the Int64
        ''' helpers. They also have no bolNegative overload.
        ''' </summary>
        Public Property S45Cessione() As String
            Get
                ' As with the Int64 columns, the raw indexer value and the column name are handed
                ' to the helper, which decides what string to return.
                Return Me.GetFieldString(Me(dt760_005.S45CessioneColumn), dt760_005.S45CessioneColumn.ColumnName)
            End Get
            Set(value As String)
                ' The value is passed unvalidated to SetField(Of String). No length or format
                ' check happens in this property.
                Me.SetField(Of String)(Me(dt760_005.S45CessioneColumn), value, dt760_005.S45CessioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The four tax codes use the same String helpers as the flag, so an empty or null cell is
        ''' handled by GetFieldString. Each code has bridator own column, and the same value written to
        ''' two of them is stored twice with no check here.
        ''' </summary>
        Public Property S45CodFis1() As String
            Get
                Return Me.GetFieldString(Me(dt760_005.S45CodFis1Column), dt760_005.S45CodFis1Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(dt760_005.S45CodFis1Column), value, dt760_005.S45CodFis1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second code slot. It reads and writes only S45CodFis2Column.
        ''' </summary>
        Public Property S45CodFis2() As String
            Get
                Return Me.GetFieldString(Me(dt760_005.S45CodFis2Column), dt760_005.S45CodFis2Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(dt760_005.S45CodFis2Column), value, dt760_005.S45CodFis2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third code slot, bound to S45CodFis3Column.
        ''' </summary>
        Public Property S45CodFis3() As String
            Get
                Return Me.GetFieldString(Me(dt760_005.S45CodFis3Column), dt760_005.S45CodFis3Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Of String)(Me(dt760_005.S45CodFis3Column), value, dt760_005.S45CodFis3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Fourth code slot. Its getter and setter both use S45CodFis4Column.
        ''' </summary>
        Public Property S45CodFis4() As String
            Get
                Return Me.GetFieldString(Me(dt760_005.S45CodFis4Column), dt760_005.S45CodFis4Column.ColumnName)
            End Get
            Set(value As String)
                ' Last setter in the class. Like the others, it depends on SetField(Of String) to
                ' write the row.
                Me.SetField(Of String)(Me(dt760_005.S45CodFis4Column), value, dt760_005.S45CodFis4Column.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
