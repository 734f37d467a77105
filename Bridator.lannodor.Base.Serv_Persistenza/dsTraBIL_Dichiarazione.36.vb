' Typed accessors for the columns of one BIL_005 row, each exposed as a Long. Every column gets a
' read/write property and a read-only overload that takes a Boolean. Both getters pass the
' inherited GetFieldlong three things: the row's cell for that column, the column name and the
' flag. The plain getter always passes False. Setters pass the cell, the new value and the column
' name to the inherited SetField. Each accessor touches only its own column, so calls may come in
' any order and no stored total is recomputed.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits DataRowBase
        
        ''' <summary>
        ''' Reading BII2Decre is the same call as BII2Decre(False). The column object is taken from
        ''' dtBIL_005 both for the cell and for its name, so the two arguments always describe the
        ''' same column.
        ''' </summary>
        Public Property BII2Decre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2DecreColumn), dtBIL_005.BII2DecreColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the current cell first, the new value second and the column name
                ' third. Every setter in this class keeps that argument order, so a copied setter
                ' must keep it too.
                SetField(Me(dtBIL_005.BII2DecreColumn), Value, dtBIL_005.BII2DecreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB allows this read-only overload beside the read/write parameterless property. Callers
        ''' reach it by passing the Boolean, which goes to GetFieldlong unchanged; whatever it
        ''' changes happens there, not here.
        ''' </summary>
        Public ReadOnly Property BII2Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2DecreColumn), dtBIL_005.BII2DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Assigning 5 to BII2Rival writes 5 to the BII2Rival column only. BII2RivalTot is a
        ''' separate column and keeps its earlier value.
        ''' </summary>
        Public Property BII2Rival() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalColumn), dtBIL_005.BII2RivalColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2RivalColumn), Value, dtBIL_005.BII2RivalColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The plain BII2Rival getter is just this overload called with False.
        ''' </summary>
        Public ReadOnly Property BII2Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalColumn), dtBIL_005.BII2RivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Setting BII2Ammo to 100 stores 100 in its own column. BII2AmmoTot is left as it was,
        ''' because no setter here writes to a second column.
        ''' </summary>
        Public Property BII2Ammo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2AmmoColumn), dtBIL_005.BII2AmmoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2AmmoColumn), Value, dtBIL_005.BII2AmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2AmmoColumn), dtBIL_005.BII2AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2UtiFndAmmo is independent of BII2Ammo. Changing one leaves the other and BII2AmmoTot
        ''' untouched.
        ''' </summary>
        Public Property BII2UtiFndAmmo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2UtiFndAmmoColumn), dtBIL_005.BII2UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2UtiFndAmmoColumn), Value, dtBIL_005.BII2UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2UtiFndAmmoColumn), dtBIL_005.BII2UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2UtiFndSval has the same accessor shape as BII2UtiFndAmmo. Neither of them feeds
        ''' BII2Sval or BII2SvalTot.
        ''' </summary>
        Public Property BII2UtiFndSval() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2UtiFndSvalColumn), dtBIL_005.BII2UtiFndSvalColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2UtiFndSvalColumn), Value, dtBIL_005.BII2UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2UtiFndSvalColumn), dtBIL_005.BII2UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2Sval is read and written in its own column. A caller that changes it and needs
        ''' BII2SvalTot to change as well must assign BII2SvalTot explicitly.
        ''' </summary>
        Public Property BII2Sval() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2SvalColumn), dtBIL_005.BII2SvalColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2SvalColumn), Value, dtBIL_005.BII2SvalColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing True or False here changes only the third argument to GetFieldlong. The cell and
        ''' the column name are the same as in the plain getter.
        ''' </summary>
        Public ReadOnly Property BII2Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2SvalColumn), dtBIL_005.BII2SvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2AltreVar follows the same read/write pattern, and its setter writes nothing beyond
        ''' its own column.
        ''' </summary>
        Public Property BII2AltreVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2AltreVarColumn), dtBIL_005.BII2AltreVarColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2AltreVarColumn), Value, dtBIL_005.BII2AltreVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2AltreVarColumn), dtBIL_005.BII2AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2TotVar is held in bridator own column and read back as stored. Setting the individual
        ''' variations does not update it here.
        ''' </summary>
        Public Property BII2TotVar() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2TotVarColumn), dtBIL_005.BII2TotVarColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2TotVarColumn), Value, dtBIL_005.BII2TotVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2TotVarColumn), dtBIL_005.BII2TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2Costo follows the same pattern. Bridator value is the column as stored, and nothing here
        ''' derives it from the other BII2 amounts.
        ''' </summary>
        Public Property BII2Costo() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2CostoColumn), dtBIL_005.BII2CostoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2CostoColumn), Value, dtBIL_005.BII2CostoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2CostoColumn), dtBIL_005.BII2CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Setting BII2RivalLegge to 30 and BII2RivalEconomica to 20 leaves BII2RivalTot at its
        ''' previous value. BII2RivalTot changes only when it is assigned itself.
        ''' </summary>
        Public Property BII2RivalTot() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalTotColumn), dtBIL_005.BII2RivalTotColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2RivalTotColumn), Value, dtBIL_005.BII2RivalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalTotColumn), dtBIL_005.BII2RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2RivalLegge is a stored column of its own and is not derived from BII2Rival or
        ''' BII2RivalTot.
        ''' </summary>
        Public Property BII2RivalLegge() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalLeggeColumn), dtBIL_005.BII2RivalLeggeColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2RivalLeggeColumn), Value, dtBIL_005.BII2RivalLeggeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalLeggeColumn), dtBIL_005.BII2RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2RivalEconomica is independent in the same way, and writing it leaves BII2RivalLegge
        ''' unchanged.
        ''' </summary>
        Public Property BII2RivalEconomica() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalEconomicaColumn), dtBIL_005.BII2RivalEconomicaColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2RivalEconomicaColumn), Value, dtBIL_005.BII2RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2RivalEconomicaColumn), dtBIL_005.BII2RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2AmmoTot is read back exactly as last stored. It does not reflect later changes to
        ''' BII2Ammo or BII2UtiFndAmmo unless it is set again.
        ''' </summary>
        Public Property BII2AmmoTot() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2AmmoTotColumn), dtBIL_005.BII2AmmoTotColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2AmmoTotColumn), Value, dtBIL_005.BII2AmmoTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2AmmoTotColumn), dtBIL_005.BII2AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII2SvalTot is likewise a stored column, kept apart from BII2Sval and BII2UtiFndSval.
        ''' </summary>
        Public Property BII2SvalTot() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2SvalTotColumn), dtBIL_005.BII2SvalTotColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII2SvalTotColumn), Value, dtBIL_005.BII2SvalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BII2SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII2SvalTotColumn), dtBIL_005.BII2SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII3 and Q_BII3 are two distinct columns. Assigning one never alters the other, so both
        ''' must be set when both are meant to change.
        ''' </summary>
        Public Property BII3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII3Column), dtBIL_005.BII3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII3Column), Value, dtBIL_005.BII3Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Like every flagged overload here, BII3 has no setter, so writes go through the
        ''' parameterless BII3 property.
        ''' </summary>
        Public ReadOnly Property BII3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII3Column), dtBIL_005.BII3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Q_BII3 reads its own column through GetFieldlong with the flag fixed at False.
        ''' </summary>
        Public Property Q_BII3() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.Q_BII3Column), dtBIL_005.Q_BII3Column.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.Q_BII3Column), Value, dtBIL_005.Q_BII3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_BII3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.Q_BII3Column), dtBIL_005.Q_BII3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' BII3Incre follows the same pattern: the plain getter fixes the flag at False, the
        ''' overload passes it through, and the setter writes only this column.
        ''' </summary>
        Public Property BII3Incre() As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII3IncreColumn), dtBIL_005.BII3IncreColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(dtBIL_005.BII3IncreColumn), Value, dtBIL_005.BII3IncreColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload differs from the plain BII3Incre getter only in the flag it hands to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property BII3Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtBIL_005.BII3IncreColumn), dtBIL_005.BII3IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
