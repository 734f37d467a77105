' Gives the dataset's _BIL_005Row typed Long access to its numeric cells, with one property pair
' per column exposed by dtBIL_005. Every read goes through the base GetFieldlong with three
' arguments: the cell value taken from the row by its DataColumn, that column's name and a Boolean
' flag. Every write goes through the base SetField with the current cell, the new value and the
' column name. The parameterless form of each property fixes the flag at False and is the only
' form that can be assigned, while the read-only overload lets the caller choose the flag. No
' state is held here beyond the row itself, so properties can be read or set in any order and none
' of them recalculates another.
Imports System.Data.SqlClient

Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.DatabaseUtilities
Imports System.Globalization.NumberStyles


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Q_BI2 sets the pattern repeated for every column below: a read/write property for
        ''' ordinary use and a same-named read-only overload taking the flag. Visual Basic picks
        ''' between them by argument count, so row.Q_BI2 and row.Q_BI2(False) read the same way,
        ''' while row.Q_BI2(True) passes True through untouched.
        ''' </summary>
        Public Property Q_BI2() As Long
            Get
                ' Me(column) uses the DataRow indexer keyed by the DataColumn object rather than
                ' by name, so the lookup does not depend on spelling. The name is passed
                ' separately only for GetFieldlong's own use. Whatever GetFieldlong returns for an
                ' empty cell is returned as is, since the property adds no check of its own.
                Return MyBase.GetFieldlong(Me(dtBIL_005.Q_BI2Column), dtBIL_005.Q_BI2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands SetField the cell's current value alongside the new one. Any
                ' comparison, change marking or conversion to the column's storage type happens in
                ' DataRowBase, not here.
                MyBase.SetField(Me(dtBIL_005.Q_BI2Column), Value, dtBIL_005.Q_BI2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Being ReadOnly, this overload cannot be the target of an assignment such as
        ''' row.Q_BI2(True) = 5. Writes must use the parameterless property, which takes no flag.
        ''' </summary>
        Public ReadOnly Property Q_BI2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.Q_BI2Column), dtBIL_005.Q_BI2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI2Incre and every later property copy the Q_BI2 pair with only the column changed. When
        ''' adding a column, the cell lookup and the name argument must both refer to the same
        ''' column, or a read would pass one column's value together with another column's name.
        ''' </summary>
        Public Property BI2Incre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2IncreColumn), dtBIL_005.BI2IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2IncreColumn), Value, dtBIL_005.BI2IncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2IncreColumn), dtBIL_005.BI2IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2Ricla() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RiclaColumn), dtBIL_005.BI2RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2RiclaColumn), Value, dtBIL_005.BI2RiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RiclaColumn), dtBIL_005.BI2RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2Decre() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2DecreColumn), dtBIL_005.BI2DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2DecreColumn), Value, dtBIL_005.BI2DecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2DecreColumn), dtBIL_005.BI2DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI2Rival is independent storage: setting it does not alter BI2RivalTot, BI2RivalLegge or
        ''' BI2RivalEconomica, which have their own columns and setters.
        ''' </summary>
        Public Property BI2Rival() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalColumn), dtBIL_005.BI2RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2RivalColumn), Value, dtBIL_005.BI2RivalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalColumn), dtBIL_005.BI2RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting BI2Ammo changes only its own column. BI2AmmoConto, BI2AmmoTot and BI2UtiFndAmmo
        ''' keep whatever values they hold until they are set through their own properties.
        ''' </summary>
        Public Property BI2Ammo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AmmoColumn), dtBIL_005.BI2AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2AmmoColumn), Value, dtBIL_005.BI2AmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AmmoColumn), dtBIL_005.BI2AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2AmmoConto() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AmmoContoColumn), dtBIL_005.BI2AmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2AmmoContoColumn), Value, dtBIL_005.BI2AmmoContoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AmmoContoColumn), dtBIL_005.BI2AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2UtiFndAmmo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2UtiFndAmmoColumn), dtBIL_005.BI2UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2UtiFndAmmoColumn), Value, dtBIL_005.BI2UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2UtiFndAmmoColumn), dtBIL_005.BI2UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2UtiFndSval() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2UtiFndSvalColumn), dtBIL_005.BI2UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2UtiFndSvalColumn), Value, dtBIL_005.BI2UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2UtiFndSvalColumn), dtBIL_005.BI2UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI2Sval and BI2UtiFndSval are separate columns read and written independently, so this
        ''' class never copies a value placed in one into the other.
        ''' </summary>
        Public Property BI2Sval() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2SvalColumn), dtBIL_005.BI2SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2SvalColumn), Value, dtBIL_005.BI2SvalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2SvalColumn), dtBIL_005.BI2SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2AltreVar() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AltreVarColumn), dtBIL_005.BI2AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2AltreVarColumn), Value, dtBIL_005.BI2AltreVarColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AltreVarColumn), dtBIL_005.BI2AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI2TotVar is stored as bridator own column. Nothing in this class derives it from the
        ''' increase, reclassification, decrease and other variation fields, so setting those leaves
        ''' this total unchanged.
        ''' </summary>
        Public Property BI2TotVar() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2TotVarColumn), dtBIL_005.BI2TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2TotVarColumn), Value, dtBIL_005.BI2TotVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag overload for the stored total behaves like the others and passes bolNegative
        ''' straight to GetFieldlong. Any sign handling for the total therefore comes from the base
        ''' class, not from summing the variation fields.
        ''' </summary>
        Public ReadOnly Property BI2TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2TotVarColumn), dtBIL_005.BI2TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2Costo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2CostoColumn), dtBIL_005.BI2CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2CostoColumn), Value, dtBIL_005.BI2CostoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2CostoColumn), dtBIL_005.BI2CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI2RivalTot is read as stored, and nothing here checks it against BI2RivalLegge plus
        ''' BI2RivalEconomica. A caller that changes either part must set this total itself if the
        ''' values are meant to agree.
        ''' </summary>
        Public Property BI2RivalTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalTotColumn), dtBIL_005.BI2RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2RivalTotColumn), Value, dtBIL_005.BI2RivalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalTotColumn), dtBIL_005.BI2RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2RivalLegge() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalLeggeColumn), dtBIL_005.BI2RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2RivalLeggeColumn), Value, dtBIL_005.BI2RivalLeggeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalLeggeColumn), dtBIL_005.BI2RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property BI2RivalEconomica() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalEconomicaColumn), dtBIL_005.BI2RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2RivalEconomicaColumn), Value, dtBIL_005.BI2RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI2RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2RivalEconomicaColumn), dtBIL_005.BI2RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI2AmmoTot is the one column in this class with only the parameterless property. Its
        ''' reads always pass False for the flag, and a call such as row.BI2AmmoTot(True) does not
        ''' compile because the Long result has no default indexer.
        ''' </summary>
        Public Property BI2AmmoTot() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtBIL_005.BI2AmmoTotColumn), dtBIL_005.BI2AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtBIL_005.BI2AmmoTotColumn), Value, dtBIL_005.BI2AmmoTotColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
