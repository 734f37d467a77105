' Gives each numeric column of the BIL_005 table typed Long properties on its row class, which
' sits inside a partial dataset class. Every getter passes three things to GetFieldlong: the
' current cell (Me.Item with the column object), that column's name and a sign flag. Every setter
' passes the cell, the new value and the column name to SetField; both helpers are reached through
' Me and are not defined here. Each figure except BII5SvalTot comes as a pair: a read-write
' property that always passes False as the flag, and a read-only overload taking bolNegative that
' passes the caller's flag through. The row keeps no state beyond its cells, and no property here
' derives one figure from another.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' The read-write form fixes the sign flag to False, so reading Q_BII5 and reading
        ''' Q_BII5(False) go through identical calls. The setter takes no flag, so whatever the flag
        ''' changes on reads has no counterpart on writes through this property.
        ''' </summary>
        Public Property Q_BII5 As Long
            Get
                ' Me.Item with the column object fetches the raw cell content. The column name
                ' travels with it, so GetFieldlong receives both the value and which column it
                ' came from.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.Q_BII5Column), Me.dtBIL_005.Q_BII5Column.ColumnName, False)
            End Get
            Set
                ' The implicit setter parameter value is handed on unchanged together with the
                ' current cell content and the column name. Any conversion or validation is left
                ' to SetField.
                Me.SetField(Me.Item(Me.dtBIL_005.Q_BII5Column), value, Me.dtBIL_005.Q_BII5Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload differs from the property above only by its Boolean parameter, so callers
        ''' write Q_BII5(True) to choose the flag. Being ReadOnly, it cannot be assigned, and writes
        ''' must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property Q_BII5(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed straight through with no check of its own. For example,
                ' Q_BII5(True) reaches GetFieldlong with True, while Q_BII5 reaches it with False,
                ' both on the same Q_BII5Column cell.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.Q_BII5Column), Me.dtBIL_005.Q_BII5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' From here on each column name goes into both the GetFieldlong and SetField calls. When
        ''' adding a figure, the column object and bridator ColumnName must come from the same column in
        ''' both accessors, or reads and writes will reach different cells.
        ''' </summary>
        Public Property BII5Incre As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5IncreColumn), Me.dtBIL_005.BII5IncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5IncreColumn), value, Me.dtBIL_005.BII5IncreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same pass-through as the Q_BII5 overload. Any change to how the flag is
        ''' handled belongs in GetFieldlong, not in each property pair.
        ''' </summary>
        Public ReadOnly Property BII5Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5IncreColumn), Me.dtBIL_005.BII5IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each figure's two properties must name the same column in the Item lookup and in
        ''' ColumnName. Copying a neighbouring pair and renaming only one of them would send reads
        ''' and writes to different cells.
        ''' </summary>
        Public Property BII5Ricla As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RiclaColumn), Me.dtBIL_005.BII5RiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5RiclaColumn), value, Me.dtBIL_005.BII5RiclaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This read-only overload shares the column with BII5Ricla above, so a value written
        ''' through the setter is the one read here, whichever flag is passed.
        ''' </summary>
        Public ReadOnly Property BII5Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RiclaColumn), Me.dtBIL_005.BII5RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The Decre, Rival, Ammo and Sval figures below repeat this layout exactly. They differ
        ''' only in which dtBIL_005 column object they name.
        ''' </summary>
        Public Property BII5Decre As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5DecreColumn), Me.dtBIL_005.BII5DecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5DecreColumn), value, Me.dtBIL_005.BII5DecreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5DecreColumn), Me.dtBIL_005.BII5DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BII5Rival As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalColumn), Me.dtBIL_005.BII5RivalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5RivalColumn), value, Me.dtBIL_005.BII5RivalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalColumn), Me.dtBIL_005.BII5RivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII5AmmoTot below holds a total in a separate column. Writing this figure leaves that
        ''' total untouched.
        ''' </summary>
        Public Property BII5Ammo As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5AmmoColumn), Me.dtBIL_005.BII5AmmoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5AmmoColumn), value, Me.dtBIL_005.BII5AmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5AmmoColumn), Me.dtBIL_005.BII5AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This figure and BII5Ammo are separate columns, and each is read and written on its own.
        ''' Neither property reads the other.
        ''' </summary>
        Public Property BII5UtiFndAmmo As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5UtiFndAmmoColumn), Me.dtBIL_005.BII5UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5UtiFndAmmoColumn), value, Me.dtBIL_005.BII5UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5UtiFndAmmoColumn), Me.dtBIL_005.BII5UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This figure is paired by name with BII5Sval, but the two share no code. Each goes to its
        ''' own column through its own calls.
        ''' </summary>
        Public Property BII5UtiFndSval As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5UtiFndSvalColumn), Me.dtBIL_005.BII5UtiFndSvalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5UtiFndSvalColumn), value, Me.dtBIL_005.BII5UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5UtiFndSvalColumn), Me.dtBIL_005.BII5UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII5SvalTot below is a separate column. Writing this figure does not change it.
        ''' </summary>
        Public Property BII5Sval As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5SvalColumn), Me.dtBIL_005.BII5SvalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5SvalColumn), value, Me.dtBIL_005.BII5SvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5SvalColumn), Me.dtBIL_005.BII5SvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the last component read here before the BII5TotVar total, which is a separate
        ''' column.
        ''' </summary>
        Public Property BII5AltreVar As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5AltreVarColumn), Me.dtBIL_005.BII5AltreVarColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5AltreVarColumn), value, Me.dtBIL_005.BII5AltreVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5AltreVarColumn), Me.dtBIL_005.BII5AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The total has bridator own column and is read and written like any single figure. No property
        ''' in this row sums the component figures into it.
        ''' </summary>
        Public Property BII5TotVar As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5TotVarColumn), Me.dtBIL_005.BII5TotVarColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5TotVarColumn), value, Me.dtBIL_005.BII5TotVarColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The total's read-only overload passes the caller's flag in the same way as the component
        ''' figures. Reading it with True therefore goes through exactly the same path as any single
        ''' figure.
        ''' </summary>
        Public ReadOnly Property BII5TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5TotVarColumn), Me.dtBIL_005.BII5TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII5Costo reads and writes its own column only. Nothing in this row relates it to the
        ''' variation or revaluation totals.
        ''' </summary>
        Public Property BII5Costo As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5CostoColumn), Me.dtBIL_005.BII5CostoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5CostoColumn), value, Me.dtBIL_005.BII5CostoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5CostoColumn), Me.dtBIL_005.BII5CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This total is stored in bridator own column, apart from BII5Rival, BII5RivalLegge and
        ''' BII5RivalEconomica. Nothing here keeps the total and those components in step.
        ''' </summary>
        Public Property BII5RivalTot As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalTotColumn), Me.dtBIL_005.BII5RivalTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5RivalTotColumn), value, Me.dtBIL_005.BII5RivalTotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the flag-taking read of the revaluation total. It reads the stored total cell
        ''' and does not combine BII5RivalLegge or BII5RivalEconomica.
        ''' </summary>
        Public ReadOnly Property BII5RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalTotColumn), Me.dtBIL_005.BII5RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Each revaluation component keeps the same read-write and read-only pairing as the
        ''' earlier figures.
        ''' </summary>
        Public Property BII5RivalLegge As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalLeggeColumn), Me.dtBIL_005.BII5RivalLeggeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5RivalLeggeColumn), value, Me.dtBIL_005.BII5RivalLeggeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalLeggeColumn), Me.dtBIL_005.BII5RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BII5RivalEconomica As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalEconomicaColumn), Me.dtBIL_005.BII5RivalEconomicaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5RivalEconomicaColumn), value, Me.dtBIL_005.BII5RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII5RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5RivalEconomicaColumn), Me.dtBIL_005.BII5RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This total is stored in bridator own column, apart from BII5Ammo and BII5UtiFndAmmo, and is
        ''' not derived from them in this row.
        ''' </summary>
        Public Property BII5AmmoTot As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5AmmoTotColumn), Me.dtBIL_005.BII5AmmoTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dtBIL_005.BII5AmmoTotColumn), value, Me.dtBIL_005.BII5AmmoTotColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the flag-taking read of the amortisation total, following the same pattern. It
        ''' reads only BII5AmmoTotColumn.
        ''' </summary>
        Public ReadOnly Property BII5AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5AmmoTotColumn), Me.dtBIL_005.BII5AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' This total is stored in bridator own column, apart from BII5Sval and BII5UtiFndSval. It
        ''' offers only the read-write form, with the sign flag fixed to False.
        ''' </summary>
        Public Property BII5SvalTot As Long
            Get
                ' This total has no Boolean overload, so a caller needing the flag here cannot use
                ' the form the other figures offer. Adding one means a read-only property with a
                ' bolNegative parameter that passes the flag to GetFieldlong on BII5SvalTotColumn.
                Return Me.GetFieldlong(Me.Item(Me.dtBIL_005.BII5SvalTotColumn), Me.dtBIL_005.BII5SvalTotColumn.ColumnName, False)
            End Get
            Set
                ' As in every setter here, the column object and the name both come from
                ' BII5SvalTotColumn. That keeps this write on the same cell the getter reads.
                Me.SetField(Me.Item(Me.dtBIL_005.BII5SvalTotColumn), value, Me.dtBIL_005.BII5SvalTotColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
