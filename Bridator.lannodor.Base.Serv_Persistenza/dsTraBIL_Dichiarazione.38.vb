' Gives typed Long access to the cells of one row of the dtBIL_005 table in the
' dsTraBIL_Dichiarazione dataset. Each column gets a read/write property and a read-only overload
' that takes a Boolean. Every read goes through the base class's GetFieldlong and every write
' through SetField. Both calls receive the cell's current value from the DataRow indexer and the
' column's name. Option Strict Off lets the Object returned by that indexer, and any numeric value
' assigned to a property, convert implicitly instead of needing explicit casts.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every field in this row uses the same three members. The property getter reads with the
        ''' sign flag fixed to False, the setter writes through SetField, and the overload passes a
        ''' caller-chosen flag. One column object from dtBIL_005 supplies both the cell and the
        ''' name, so a new field copies the block with every column reference changed together.
        ''' </summary>
        Public Property BII4Incre() As Long
            Get
                ' This is the same read as BII4Incre(False). A caller that wants the value
                ' with the flag set must call the overload, because the property never passes
                ' True.
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4IncreColumn), dtBIL_005.BII4IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(column) is read before SetField runs, so SetField gets the cell's current
                ' value, the new Long and the column name together. Per Visual Basic's
                ' copy-in/copy-out rule, if SetField declares its first parameter ByRef, whatever
                ' it leaves in that parameter is written back into the cell when the call returns.
                MyBase.SetField(Me(dtBIL_005.BII4IncreColumn), Value, dtBIL_005.BII4IncreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks between the two BII4Incre properties by argument list. row.BII4Incre
        ''' = 5 binds to the parameterless setter. row.BII4Incre(True) binds here, and because this
        ''' overload has no setter, row.BII4Incre(True) = 5 does not compile.
        ''' </summary>
        Public ReadOnly Property BII4Incre(ByVal bolNegative As Boolean) As Long
            Get
                ' The Boolean is passed to GetFieldlong unchanged, so row.BII4Incre(False) and
                ' row.BII4Incre run the same call and return the same value.
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4IncreColumn), dtBIL_005.BII4IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BII4Ricla() As Long
            Get
                ' Indexing the row by the DataColumn object finds the cell without matching the
                ' name string. A null cell arrives as DBNull.Value, so any null handling is left
                ' to GetFieldlong. On a deleted row the indexer throws before GetFieldlong is
                ' called.
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RiclaColumn), dtBIL_005.BII4RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and the name string both come from BII4RiclaColumn. If one is
                ' edited without the other, the base class receives a cell from one column and the
                ' name of another.
                MyBase.SetField(Me(dtBIL_005.BII4RiclaColumn), Value, dtBIL_005.BII4RiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RiclaColumn), dtBIL_005.BII4RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading BII4Decre has no side effect on the row, and repeated reads return the same
        ''' value until a setter or other code changes the cell.
        ''' </summary>
        Public Property BII4Decre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4DecreColumn), dtBIL_005.BII4DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4DecreColumn), Value, dtBIL_005.BII4DecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4DecreColumn), dtBIL_005.BII4DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Worked example: row.BII4Rival = 1500 becomes SetField(current BII4Rival cell, 1500,
        ''' BII4RivalColumn.ColumnName). The name is whatever the column's ColumnName currently
        ''' holds, read at each call.
        ''' </summary>
        Public Property BII4Rival() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalColumn), dtBIL_005.BII4RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4RivalColumn), Value, dtBIL_005.BII4RivalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalColumn), dtBIL_005.BII4RivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4Ammo and BII4AmmoTot are separate columns. Writing one never changes the other
        ''' through this code.
        ''' </summary>
        Public Property BII4Ammo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4AmmoColumn), dtBIL_005.BII4AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4AmmoColumn), Value, dtBIL_005.BII4AmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4AmmoColumn), dtBIL_005.BII4AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pattern for BII4UtiFndAmmo. Only the column reference differs from the neighbouring
        ''' blocks.
        ''' </summary>
        Public Property BII4UtiFndAmmo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4UtiFndAmmoColumn), dtBIL_005.BII4UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4UtiFndAmmoColumn), Value, dtBIL_005.BII4UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4UtiFndAmmoColumn), dtBIL_005.BII4UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BII4UtiFndSval() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4UtiFndSvalColumn), dtBIL_005.BII4UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4UtiFndSvalColumn), Value, dtBIL_005.BII4UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4UtiFndSvalColumn), dtBIL_005.BII4UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' With Option Strict Off, a Double assigned here is narrowed to Long by rounding half to
        ''' even. For example, 12.5 stores 12 and 13.5 stores 14. A value outside the Long range
        ''' throws OverflowException before SetField runs.
        ''' </summary>
        Public Property BII4Sval() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4SvalColumn), dtBIL_005.BII4SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4SvalColumn), Value, dtBIL_005.BII4SvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4SvalColumn), dtBIL_005.BII4SvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4AltreVar is one of the inputs a reader might expect to feed BII4TotVar, but neither
        ''' property reads or writes the other.
        ''' </summary>
        Public Property BII4AltreVar() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4AltreVarColumn), dtBIL_005.BII4AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4AltreVarColumn), Value, dtBIL_005.BII4AltreVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4AltreVarColumn), dtBIL_005.BII4AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4TotVar is stored in its own column, not calculated. The getter returns whatever was
        ''' last written, even if it no longer agrees with the other BII4 fields. Code that changes
        ''' those fields must also set this one to keep them consistent.
        ''' </summary>
        Public Property BII4TotVar() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4TotVarColumn), dtBIL_005.BII4TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4TotVarColumn), Value, dtBIL_005.BII4TotVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4TotVarColumn), dtBIL_005.BII4TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4Costo follows the same getter, setter and overload shape. Its setter accepts any
        ''' Long, including negative values, because no range check is made before SetField.
        ''' </summary>
        Public Property BII4Costo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4CostoColumn), dtBIL_005.BII4CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4CostoColumn), Value, dtBIL_005.BII4CostoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4CostoColumn), dtBIL_005.BII4CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4RivalTot is stored separately from BII4Rival, BII4RivalLegge and BII4RivalEconomica.
        ''' Nothing here sums them, so the caller keeps them consistent.
        ''' </summary>
        Public Property BII4RivalTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalTotColumn), dtBIL_005.BII4RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4RivalTotColumn), Value, dtBIL_005.BII4RivalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalTotColumn), dtBIL_005.BII4RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading BII4RivalLegge through the property always passes False. Pass True through the
        ''' overload below to get the other reading.
        ''' </summary>
        Public Property BII4RivalLegge() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalLeggeColumn), dtBIL_005.BII4RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4RivalLeggeColumn), Value, dtBIL_005.BII4RivalLeggeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalLeggeColumn), dtBIL_005.BII4RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BII4RivalEconomica() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalEconomicaColumn), dtBIL_005.BII4RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4RivalEconomicaColumn), Value, dtBIL_005.BII4RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4RivalEconomicaColumn), dtBIL_005.BII4RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4AmmoTot is written directly like any other field, with no check against BII4Ammo or
        ''' BII4UtiFndAmmo.
        ''' </summary>
        Public Property BII4AmmoTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4AmmoTotColumn), dtBIL_005.BII4AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4AmmoTotColumn), Value, dtBIL_005.BII4AmmoTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4AmmoTotColumn), dtBIL_005.BII4AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII4SvalTot is stored in its own column. Writing BII4Sval or BII4UtiFndSval does not
        ''' update it.
        ''' </summary>
        Public Property BII4SvalTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4SvalTotColumn), dtBIL_005.BII4SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII4SvalTotColumn), Value, dtBIL_005.BII4SvalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII4SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                ' The last BII4 overload. A new BII4 field added after it needs both its property
                ' and its overload pointing at the same new column.
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII4SvalTotColumn), dtBIL_005.BII4SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BII5 sits in the same row and table as the BII4 fields despite bridator different prefix, and
        ''' it follows the same getter, setter and read-only overload pattern.
        ''' </summary>
        Public Property BII5() As Long
            Get
                ' Like every other getter here, it passes False as the flag. Callers needing the
                ' other reading use BII5(True).
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII5Column), dtBIL_005.BII5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BII5Column), Value, dtBIL_005.BII5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BII5(ByVal bolNegative As Boolean) As Long
            Get
                ' Same rule as the BII4 overloads: read-only, with the Boolean passed straight to
                ' GetFieldlong.
                Return MyBase.GetFieldlong(Me(dtBIL_005.BII5Column), dtBIL_005.BII5Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
