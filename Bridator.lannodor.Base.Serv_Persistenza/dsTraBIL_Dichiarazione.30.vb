Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' BI2AmmoTot is exposed here only as a flagged read. The argument goes straight to
        ''' GetField, so what a given stored value turns into depends on how GetField treats
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property BI2AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is found by the DataColumn object, and ColumnName travels only as a
                ' separate string. Renaming a column therefore doesn't change which cell is read,
                ' only the name GetField receives.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI2AmmoTotColumn), Me.dtBIL_005.BI2AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every read/write pair in this class follows this pattern. The parameterless getter is
        ''' the flagged overload with bolNegative fixed to False. So BI2SvalTot() and
        ''' BI2SvalTot(False) always return the same value for the same row.
        ''' </summary>
        Public Property BI2SvalTot() As Long
            Get
                ' Me.Item reads the cell through the ADO.NET DataRow indexer. On a deleted row,
                ' the indexer throws DeletedRowInaccessibleException before GetField is reached.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI2SvalTotColumn), Me.dtBIL_005.BI2SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField takes bridator arguments in a different order from GetField. First comes the
                ' cell's value as it stands before this assignment, then Value, then the column
                ' name. Swapping the first two would hand over the old value where the new one
                ' belongs.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI2SvalTotColumn), Value, Me.dtBIL_005.BI2SvalTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only because bridator parameter is the sign flag, not an index.
        ''' Assignments go through the parameterless BI2SvalTot property, which always stores
        ''' through SetField.
        ''' </summary>
        Public ReadOnly Property BI2SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell as the parameterless getter above, and only the third
                ' argument differs. BI2SvalTot(True) and BI2SvalTot() can therefore disagree only
                ' through what GetField does with the flag.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI2SvalTotColumn), Me.dtBIL_005.BI2SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each accessor names the same column twice: once to fetch the cell and once for bridator
        ''' ColumnName. A block copied from a neighbour with only one of the two changed would read
        ''' one column while passing another column's name. Keep them paired in every getter and
        ''' setter.
        ''' </summary>
        Public Property BI3() As Long
            Get
                ' Item(column) uses DataRowVersion.Default. Between BeginEdit and EndEdit it
                ' returns the proposed value, otherwise the current one, so this getter already
                ' sees uncommitted edits.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3Column), Me.dtBIL_005.BI3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Item is evaluated before SetField runs, so the first argument is captured before
                ' any write happens. The write itself is left to SetField, and nothing else in
                ' this setter touches the row.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3Column), Value, Me.dtBIL_005.BI3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag only ever reaches GetField. No setter passes it to SetField, so choosing True
        ''' or False on a read can never change what is stored in the cell.
        ''' </summary>
        Public ReadOnly Property BI3(ByVal bolNegative As Boolean) As Long
            Get
                ' The type argument Of Long has to match the property type. Moving a column to
                ' another numeric type means changing both GetField and SetField calls and both
                ' property declarations of the pair.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3Column), Me.dtBIL_005.BI3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q_BI3 has its own column, separate from BI3. Each accessor touches only its own column,
        ''' so writing one leaves the other as it was.
        ''' </summary>
        Public Property Q_BI3() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.Q_BI3Column), Me.dtBIL_005.Q_BI3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is already a Long when it arrives. Any conversion from the caller's type
                ' happens at the call site, before SetField sees it.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.Q_BI3Column), Value, Me.dtBIL_005.Q_BI3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q_BI3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.Q_BI3Column), Me.dtBIL_005.Q_BI3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3Incre, BI3Ricla, BI3Decre, BI3Rival and BI3AltreVar are each stored on their own, and
        ''' no accessor here adds them into BI3TotVar. For example, setting BI3Incre = 100 and
        ''' BI3Decre = 40 leaves BI3TotVar holding its earlier value until BI3TotVar itself is
        ''' assigned.
        ''' </summary>
        Public Property BI3Incre() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3IncreColumn), Me.dtBIL_005.BI3IncreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3IncreColumn), Value, Me.dtBIL_005.BI3IncreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A null cell reaches GetField as DBNull.Value from the indexer. Which Long comes back in
        ''' that case, for either flag value, is decided inside GetField.
        ''' </summary>
        Public ReadOnly Property BI3Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3IncreColumn), Me.dtBIL_005.BI3IncreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3Ricla follows the same read/write pairing as its neighbours. Its getter and setter
        ''' both reference BI3RiclaColumn twice, once for the cell and once for the name.
        ''' </summary>
        Public Property BI3Ricla() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RiclaColumn), Me.dtBIL_005.BI3RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RiclaColumn), Value, Me.dtBIL_005.BI3RiclaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RiclaColumn), Me.dtBIL_005.BI3RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The setter neither checks nor flips the sign of Value. A decrease is stored with
        ''' whatever sign the caller supplies, for example -40 stays -40 and 40 stays 40.
        ''' </summary>
        Public Property BI3Decre() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3DecreColumn), Me.dtBIL_005.BI3DecreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3DecreColumn), Value, Me.dtBIL_005.BI3DecreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only this overload lets a reader ask GetField for the flagged treatment of BI3Decre. The
        ''' parameterless getter always passes False.
        ''' </summary>
        Public ReadOnly Property BI3Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3DecreColumn), Me.dtBIL_005.BI3DecreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3Rival, BI3RivalTot and BI3RivalLegge are three separate columns. A value written to
        ''' BI3Rival does not flow into either of the other two through any accessor here.
        ''' </summary>
        Public Property BI3Rival() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalColumn), Me.dtBIL_005.BI3RivalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalColumn), Value, Me.dtBIL_005.BI3RivalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalColumn), Me.dtBIL_005.BI3RivalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3Ammo, BI3AmmoConto and BI3UtiFndAmmo are distinct columns with near-identical names.
        ''' Check that each block's two column references both point at the column its property name
        ''' states.
        ''' </summary>
        Public Property BI3Ammo() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AmmoColumn), Me.dtBIL_005.BI3AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AmmoColumn), Value, Me.dtBIL_005.BI3AmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AmmoColumn), Me.dtBIL_005.BI3AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two references to BI3AmmoContoColumn in this getter must stay together. GetField
        ''' gets the cell from the first and the name from the second.
        ''' </summary>
        Public Property BI3AmmoConto() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AmmoContoColumn), Me.dtBIL_005.BI3AmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AmmoContoColumn), Value, Me.dtBIL_005.BI3AmmoContoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AmmoContoColumn), Me.dtBIL_005.BI3AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is stored and returned as given, with no link in this class to BI3Ammo or
        ''' BI3AmmoConto.
        ''' </summary>
        Public Property BI3UtiFndAmmo() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3UtiFndAmmoColumn), Me.dtBIL_005.BI3UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3UtiFndAmmoColumn), Value, Me.dtBIL_005.BI3UtiFndAmmoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3UtiFndAmmoColumn), Me.dtBIL_005.BI3UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3UtiFndSval and BI3Sval are separate cells. Writing 10 to one leaves the other
        ''' unchanged.
        ''' </summary>
        Public Property BI3UtiFndSval() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3UtiFndSvalColumn), Me.dtBIL_005.BI3UtiFndSvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3UtiFndSvalColumn), Value, Me.dtBIL_005.BI3UtiFndSvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3UtiFndSvalColumn), Me.dtBIL_005.BI3UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3Sval's getter and setter use the same column, so a value assigned here is what the
        ''' parameterless getter returns next. The only exception is when GetField alters it when
        ''' reading.
        ''' </summary>
        Public Property BI3Sval() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3SvalColumn), Me.dtBIL_005.BI3SvalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3SvalColumn), Value, Me.dtBIL_005.BI3SvalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3SvalColumn), Me.dtBIL_005.BI3SvalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3AltreVar is one of the variation columns. Like the others, it has no effect on
        ''' BI3TotVar through this class.
        ''' </summary>
        Public Property BI3AltreVar() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AltreVarColumn), Me.dtBIL_005.BI3AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AltreVarColumn), Value, Me.dtBIL_005.BI3AltreVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3AltreVarColumn), Me.dtBIL_005.BI3AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3TotVar is stored, not computed. The setter passes Value through unchanged, and
        ''' nothing in this class recomputes it from the other variation columns.
        ''' </summary>
        Public Property BI3TotVar() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3TotVarColumn), Me.dtBIL_005.BI3TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3TotVarColumn), Value, Me.dtBIL_005.BI3TotVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3TotVarColumn), Me.dtBIL_005.BI3TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' BI3Costo has its own column, read and written with the same GetField/SetField pattern
        ''' and the same Long type as the variations.
        ''' </summary>
        Public Property BI3Costo() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3CostoColumn), Me.dtBIL_005.BI3CostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3CostoColumn), Value, Me.dtBIL_005.BI3CostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3CostoColumn), Me.dtBIL_005.BI3CostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like BI3TotVar, BI3RivalTot is held as assigned and is not derived from BI3Rival or
        ''' BI3RivalLegge here.
        ''' </summary>
        Public Property BI3RivalTot() As Long
            Get
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalTotColumn), Me.dtBIL_005.BI3RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalTotColumn), Value, Me.dtBIL_005.BI3RivalTotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BI3RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                ' BI3RivalTot(True) reads the same cell as BI3RivalTot(). The flag changes only
                ' the third argument handed to GetField.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalTotColumn), Me.dtBIL_005.BI3RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Within this class, BI3RivalLegge has only the unflagged form. Every read through it
        ''' passes bolNegative = False, so this property alone cannot request the other treatment.
        ''' </summary>
        Public Property BI3RivalLegge() As Long
            Get
                ' The False literal here is fixed. Unlike the other columns, no overload exists
                ' through which a caller could pass True for this cell.
                Return Me.GetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalLeggeColumn), Me.dtBIL_005.BI3RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through the same three-argument SetField call as every other setter.
                ' BI3RivalLegge is stored exactly like its flagged neighbours even though its
                ' reads are limited to bolNegative = False.
                Me.SetField(Of Long)(Me.Item(Me.dtBIL_005.BI3RivalLeggeColumn), Value, Me.dtBIL_005.BI3RivalLeggeColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
