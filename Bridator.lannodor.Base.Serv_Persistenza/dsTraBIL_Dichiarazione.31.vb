' Presents each numeric cell of a _BIL_005Row as a Long property bound to one column object of the
' dtBIL_005 table. Most amounts come as an overloaded pair: a read/write property whose getter
' passes False as the flag, and a read-only property taking bolNegative that hands the caller's
' flag on unchanged. Every getter reads through GetFieldlong and every setter writes through
' SetField, each getting the cell through Item and the column's name. No property reads or updates
' another, so they can be called in any order and each touches only its own cell. Option Strict
' Off lets implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Called as row.BI3RivalLegge(True) or row.BI3RivalLegge(False). The argument only travels
        ''' on to GetFieldlong, so how the flag changes the Long returned is settled there. This
        ''' property offers no way to write the column.
        ''' </summary>
        Public ReadOnly Property BI3RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                ' The column's value and bridator name are passed separately. Both must come from the
                ' same column object, or the helper receives one column's value with another
                ' column's name when a block is copied and edited.
                Return GetFieldlong(Item(dtBIL_005.BI3RivalLeggeColumn), _
                                        dtBIL_005.BI3RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless and parameterized BI3RivalEconomica are overloads told apart by their
        ''' argument lists. row.BI3RivalEconomica selects this read/write form and
        ''' row.BI3RivalEconomica(True) the read-only one, and both reach the same cell.
        ''' </summary>
        Public Property BI3RivalEconomica() As Long
            Get
                ' The hard-coded False makes this getter return exactly what
                ' BI3RivalEconomica(False) returns, since both pass the same cell, name and flag.
                Return GetFieldlong(Item(dtBIL_005.BI3RivalEconomicaColumn), _
                                        dtBIL_005.BI3RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes its arguments in the order cell, new value, name, while
                ' GetFieldlong takes cell, name, flag. Keep each order when copying a block,
                ' because the two helpers differ and the code gives no check that would catch a
                ' swap.
                SetField(Item(dtBIL_005.BI3RivalEconomicaColumn), Value, _
                         dtBIL_005.BI3RivalEconomicaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the flag differs from the plain getter above. A caller wanting the default reading
        ''' can use either form.
        ''' </summary>
        Public ReadOnly Property BI3RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI3RivalEconomicaColumn), _
                                        dtBIL_005.BI3RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is stored in bridator own column and read back as stored. Nothing in this class
        ''' derives it from other amounts, so setting them leaves it unchanged.
        ''' </summary>
        Public Property BI3AmmoTot() As Long
            Get
                ' The value comes back as GetFieldlong makes it from the stored cell, not as a sum
                ' of other amounts.
                Return GetFieldlong(Item(dtBIL_005.BI3AmmoTotColumn), _
                                        dtBIL_005.BI3AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter is the only place in this class that changes the stored BI3AmmoTot.
                SetField(Item(dtBIL_005.BI3AmmoTotColumn), Value, _
                         dtBIL_005.BI3AmmoTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of the same cell, for callers that need GetFieldlong's behaviour with
        ''' bolNegative set to True.
        ''' </summary>
        Public ReadOnly Property BI3AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI3AmmoTotColumn), _
                                        dtBIL_005.BI3AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like BI3AmmoTot, this total is stored in bridator own column, and no accessor here recomputes
        ''' it.
        ''' </summary>
        Public Property BI3SvalTot() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI3SvalTotColumn), _
                                        dtBIL_005.BI3SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only BI3SvalTotColumn is written. Other BI3 cells, such as BI3RivalEconomica or
                ' BI3AmmoTot, keep their values.
                SetField(Item(dtBIL_005.BI3SvalTotColumn), Value, _
                         dtBIL_005.BI3SvalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With bolNegative False this matches the plain BI3SvalTot getter. With True, any
        ''' difference comes only from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property BI3SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI3SvalTotColumn), _
                                        dtBIL_005.BI3SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The BI4 amounts below repeat the same read/write plus flagged-read pairing. Each pair is
        ''' bound to bridator own column, so adding an amount means adding both properties and pointing
        ''' every reference at the new column.
        ''' </summary>
        Public Property BI4() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4Column), _
                                        dtBIL_005.BI4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' BI4 has its own column, so writing it changes neither Q_BI4 nor any of the BI4
                ' variation amounts below.
                SetField(Item(dtBIL_005.BI4Column), Value, _
                         dtBIL_005.BI4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Used as row.BI4(flag). Because the overload is read-only, an assignment must go through
        ''' the parameterless BI4.
        ''' </summary>
        Public ReadOnly Property BI4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4Column), _
                                        dtBIL_005.BI4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BI4 reads and writes Q_BI4Column, which is separate from BI4Column. Setting one leaves
        ''' the other as it was.
        ''' </summary>
        Public Property Q_BI4() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.Q_BI4Column), _
                                        dtBIL_005.Q_BI4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(dtBIL_005.Q_BI4Column), Value, _
                         dtBIL_005.Q_BI4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flag forwarding as the other read-only overloads, here on Q_BI4Column.
        ''' </summary>
        Public ReadOnly Property Q_BI4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.Q_BI4Column), _
                                        dtBIL_005.Q_BI4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4Incre() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4IncreColumn), _
                                        dtBIL_005.BI4IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' BI4Incre and BI4Decre are stored in separate columns. A value written here is
                ' not offset against BI4Decre or BI4Ricla by any code in this class.
                SetField(Item(dtBIL_005.BI4IncreColumn), Value, _
                         dtBIL_005.BI4IncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4IncreColumn), _
                                        dtBIL_005.BI4IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4Ricla() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4RiclaColumn), _
                                        dtBIL_005.BI4RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only BI4RiclaColumn. The sign and meaning of the stored figure are
                ' whatever the caller passes, with no checks here.
                SetField(Item(dtBIL_005.BI4RiclaColumn), Value, _
                         dtBIL_005.BI4RiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4RiclaColumn), _
                                        dtBIL_005.BI4RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4Decre() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4DecreColumn), _
                                        dtBIL_005.BI4DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter stores the Long the caller gives through SetField. No range check or
                ' sign check happens in this property.
                SetField(Item(dtBIL_005.BI4DecreColumn), Value, _
                         dtBIL_005.BI4DecreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4DecreColumn), _
                                        dtBIL_005.BI4DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4Rival() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4RivalColumn), _
                                        dtBIL_005.BI4RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' BI4Rival is bound to BI4RivalColumn, which is separate from the BI3 revaluation
                ' columns above. Writing one does not update the other.
                SetField(Item(dtBIL_005.BI4RivalColumn), Value, _
                         dtBIL_005.BI4RivalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4RivalColumn), _
                                        dtBIL_005.BI4RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4Ammo() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4AmmoColumn), _
                                        dtBIL_005.BI4AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' BI4Ammo and BI4AmmoConto point at two different columns. Setting BI4Ammo leaves
                ' BI4AmmoConto unchanged.
                SetField(Item(dtBIL_005.BI4AmmoColumn), Value, _
                         dtBIL_005.BI4AmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4AmmoColumn), _
                                        dtBIL_005.BI4AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4AmmoConto() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4AmmoContoColumn), _
                                        dtBIL_005.BI4AmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes BI4AmmoContoColumn only. Callers wanting both amounts in step must set
                ' both properties.
                SetField(Item(dtBIL_005.BI4AmmoContoColumn), Value, _
                         dtBIL_005.BI4AmmoContoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4AmmoContoColumn), _
                                        dtBIL_005.BI4AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4UtiFndAmmo() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4UtiFndAmmoColumn), _
                                        dtBIL_005.BI4UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' BI4UtiFndAmmo and BI4UtiFndSval are independent cells. Each must be set on its
                ' own.
                SetField(Item(dtBIL_005.BI4UtiFndAmmoColumn), Value, _
                         dtBIL_005.BI4UtiFndAmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4UtiFndAmmoColumn), _
                                        dtBIL_005.BI4UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4UtiFndSval() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4UtiFndSvalColumn), _
                                        dtBIL_005.BI4UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Item(dtBIL_005.BI4UtiFndSvalColumn), Value, _
                         dtBIL_005.BI4UtiFndSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards the caller's flag for BI4UtiFndSvalColumn exactly as the other
                ' overloads do for their columns.
                Return GetFieldlong(Item(dtBIL_005.BI4UtiFndSvalColumn), _
                                        dtBIL_005.BI4UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4Sval() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4SvalColumn), _
                                        dtBIL_005.BI4SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes only BI4SvalColumn. BI3SvalTot is a different column and does not change.
                SetField(Item(dtBIL_005.BI4SvalColumn), Value, _
                         dtBIL_005.BI4SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4SvalColumn), _
                                        dtBIL_005.BI4SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI4AltreVar() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4AltreVarColumn), _
                                        dtBIL_005.BI4AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' BI4AltreVar is one more independent amount. Writing it alters neither BI4TotVar
                ' nor any other cell.
                SetField(Item(dtBIL_005.BI4AltreVarColumn), Value, _
                         dtBIL_005.BI4AltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI4AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4AltreVarColumn), _
                                        dtBIL_005.BI4AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is bridator own stored column. No accessor in this class adds up BI4Incre,
        ''' BI4Decre, BI4Ricla, BI4Rival, BI4Ammo, BI4Sval or BI4AltreVar into it. Setting those
        ''' leaves BI4TotVar as it was, so any total must be set here explicitly.
        ''' </summary>
        Public Property BI4TotVar() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4TotVarColumn), _
                                        dtBIL_005.BI4TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField stores the total as given. For example, storing 300 here changes no
                ' component, and setting BI4Incre to 500 afterwards leaves this cell at 300.
                SetField(Item(dtBIL_005.BI4TotVarColumn), Value, _
                         dtBIL_005.BI4TotVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged access to the stored total. Its result depends only on BI4TotVarColumn
        ''' and the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property BI4TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4TotVarColumn), _
                                        dtBIL_005.BI4TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI4Costo is a plain read/write property on BI4CostoColumn. Like every parameterless
        ''' getter here, it reads with the flag set to False.
        ''' </summary>
        Public Property BI4Costo() As Long
            Get
                Return GetFieldlong(Item(dtBIL_005.BI4CostoColumn), _
                                        dtBIL_005.BI4CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like the other setters, this writes only its own column. No other amount is
                ' recalculated after the cost changes.
                SetField(Item(dtBIL_005.BI4CostoColumn), Value, _
                         dtBIL_005.BI4CostoColumn.ColumnName)
            End Set
        End Property


    End Class

End Class
