' Exposes the cells of one row of the dtBIL_005 table as typed Long properties, each bound to a
' single column. Every field comes as a pair. The read-write property's getter calls GetFieldlong
' with False, and its setter hands the current cell and the new value to SetField. The read-only
' overload takes a Boolean and passes it through to GetFieldlong. The row keeps no state of its
' own beyond the DataRow cells, and the Imports line lets DataRowBase resolve without
' qualification.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form and the Boolean overload share one name, and VB chooses between
        ''' them by argument list. So row.BII1Rival can be read or assigned, while
        ''' row.BII1Rival(True) can only be read.
        ''' </summary>
        Public Property BII1Rival() As Long
            Get
                ' Me(column) fetches the raw cell through the DataRow indexer, and the column name
                ' travels with it. Passing False makes this getter return exactly what the
                ' overload returns when called with False.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalColumn), Me.dtBIL_005.BII1RivalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's present value first, then the new Long and the
                ' column name. The column object and the name must come from the same column, or
                ' the value and its label will disagree.
                Me.SetField(Me(Me.dtBIL_005.BII1RivalColumn), value, Me.dtBIL_005.BII1RivalColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no setter on the flagged form, so every write to this column goes through the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property BII1Rival(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag goes straight to GetFieldlong. Apart from that flag, the call
                ' is identical to the plain getter's, so any difference between the two results
                ' comes only from how GetFieldlong treats the flag.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalColumn), Me.dtBIL_005.BII1RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The remaining fields repeat the get, set and flagged-get pattern, each bound to bridator own
        ''' column. Each block names bridator column in six places: two in the getter, two in the setter
        ''' and two in the flagged getter. Copying a block means changing all six, or one field will
        ''' silently read or write another's cell.
        ''' </summary>
        Public Property BII1Ammo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1AmmoColumn), Me.dtBIL_005.BII1AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1AmmoColumn), value, Me.dtBIL_005.BII1AmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1AmmoColumn), Me.dtBIL_005.BII1AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1UtiFndAmmo is a separate column from BII1Ammo. Assigning one leaves the other cell
        ''' untouched, and neither is derived from the other here.
        ''' </summary>
        Public Property BII1UtiFndAmmo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1UtiFndAmmoColumn), Me.dtBIL_005.BII1UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1UtiFndAmmoColumn), value, Me.dtBIL_005.BII1UtiFndAmmoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same flag contract applies: with False the result matches BII1UtiFndAmmo read
        ''' without arguments.
        ''' </summary>
        Public ReadOnly Property BII1UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1UtiFndAmmoColumn), Me.dtBIL_005.BII1UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1UtiFndSval and BII1Sval below are stored independently. Nothing in this row copies
        ''' or nets one against the other.
        ''' </summary>
        Public Property BII1UtiFndSval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1UtiFndSvalColumn), Me.dtBIL_005.BII1UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1UtiFndSvalColumn), value, Me.dtBIL_005.BII1UtiFndSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1UtiFndSvalColumn), Me.dtBIL_005.BII1UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter stores the assigned Long unchanged apart from whatever SetField does. No sign
        ''' or range check happens here, so a negative value reaches SetField as given.
        ''' </summary>
        Public Property BII1Sval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1SvalColumn), Me.dtBIL_005.BII1SvalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1SvalColumn), value, Me.dtBIL_005.BII1SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1SvalColumn), Me.dtBIL_005.BII1SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1AltreVar is a plain stored cell. It is not added into BII1TotVar by any code in this
        ''' class.
        ''' </summary>
        Public Property BII1AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1AltreVarColumn), Me.dtBIL_005.BII1AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1AltreVarColumn), value, Me.dtBIL_005.BII1AltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1AltreVarColumn), Me.dtBIL_005.BII1AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1TotVar is stored in bridator own column like the others. Nothing here computes it from
        ''' the individual change fields, so it only holds whatever value was last written to it.
        ''' </summary>
        Public Property BII1TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1TotVarColumn), Me.dtBIL_005.BII1TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1TotVarColumn), value, Me.dtBIL_005.BII1TotVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flagged getter, this one reads the same cell as the parameterless BII1TotVar.
        ''' It adds no computation of its own.
        ''' </summary>
        Public ReadOnly Property BII1TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1TotVarColumn), Me.dtBIL_005.BII1TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1Costo follows the same pattern. Its getter and setter both reference
        ''' BII1CostoColumn, so the value read back is the value last written through this property
        ''' or loaded into the cell.
        ''' </summary>
        Public Property BII1Costo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1CostoColumn), Me.dtBIL_005.BII1CostoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1CostoColumn), value, Me.dtBIL_005.BII1CostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1CostoColumn), Me.dtBIL_005.BII1CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1RivalTot is stored, not computed, in the same way as BII1TotVar. For example, if
        ''' BII1Rival holds 100 and BII1RivalLegge holds 40, BII1RivalTot still returns whatever was
        ''' last written to its own cell, not 140. A caller who changes a component must write the
        ''' total too if the two should agree.
        ''' </summary>
        Public Property BII1RivalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalTotColumn), Me.dtBIL_005.BII1RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1RivalTotColumn), value, Me.dtBIL_005.BII1RivalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalTotColumn), Me.dtBIL_005.BII1RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1RivalLegge and BII1RivalEconomica each have their own column. Neither feeds
        ''' BII1Rival or BII1RivalTot through code in this class.
        ''' </summary>
        Public Property BII1RivalLegge() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalLeggeColumn), Me.dtBIL_005.BII1RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1RivalLeggeColumn), value, Me.dtBIL_005.BII1RivalLeggeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalLeggeColumn), Me.dtBIL_005.BII1RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BII1RivalEconomica() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalEconomicaColumn), Me.dtBIL_005.BII1RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1RivalEconomicaColumn), value, Me.dtBIL_005.BII1RivalEconomicaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1RivalEconomicaColumn), Me.dtBIL_005.BII1RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1AmmoTot is independent of BII1Ammo and BII1UtiFndAmmo. Updating those cells leaves
        ''' this total as it was until it is assigned directly.
        ''' </summary>
        Public Property BII1AmmoTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1AmmoTotColumn), Me.dtBIL_005.BII1AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1AmmoTotColumn), value, Me.dtBIL_005.BII1AmmoTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1AmmoTotColumn), Me.dtBIL_005.BII1AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII1SvalTot is likewise a stored value. Writing BII1Sval or BII1UtiFndSval does not
        ''' change it.
        ''' </summary>
        Public Property BII1SvalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1SvalTotColumn), Me.dtBIL_005.BII1SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII1SvalTotColumn), value, Me.dtBIL_005.BII1SvalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII1SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII1SvalTotColumn), Me.dtBIL_005.BII1SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII2 starts the second group of fields. It uses the same GetFieldlong and SetField pair,
        ''' bound to BII2Column.
        ''' </summary>
        Public Property BII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII2Column), Me.dtBIL_005.BII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII2Column), value, Me.dtBIL_005.BII2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload, so assigning through row.BII2(flag) will not compile. Writes must
        ''' use the parameterless BII2.
        ''' </summary>
        Public ReadOnly Property BII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII2Column), Me.dtBIL_005.BII2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BII2 has bridator own column, separate from BII2, so the two values are stored and read
        ''' independently.
        ''' </summary>
        Public Property Q_BII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BII2Column), Me.dtBIL_005.Q_BII2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.Q_BII2Column), value, Me.dtBIL_005.Q_BII2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BII2Column), Me.dtBIL_005.Q_BII2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII2Incre has its own cell. Assigning it does not adjust BII2 or Q_BII2, so any
        ''' relationship between them must be kept by the caller.
        ''' </summary>
        Public Property BII2Incre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII2IncreColumn), Me.dtBIL_005.BII2IncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII2IncreColumn), value, Me.dtBIL_005.BII2IncreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BII2Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII2IncreColumn), Me.dtBIL_005.BII2IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BII2Ricla is the last field of the row. Adding another field means adding both a
        ''' read-write property and a flagged read-only overload, each naming the new column in
        ''' every place.
        ''' </summary>
        Public Property BII2Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII2RiclaColumn), Me.dtBIL_005.BII2RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtBIL_005.BII2RiclaColumn), value, Me.dtBIL_005.BII2RiclaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded exactly as in the other overloads. With False it returns the same
        ''' value as the parameterless BII2Ricla.
        ''' </summary>
        Public ReadOnly Property BII2Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BII2RiclaColumn), Me.dtBIL_005.BII2RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
