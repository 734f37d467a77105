' Typed Long accessors over the columns of one data row, declared in a partial of the dataset
' class. Each column gets a read-write property. Its getter passes the cell, the column name and
' False to the base GetFieldlong, and its setter hands the value and column name to the base
' SetField. A second, read-only overload with the same name takes bolNegative and forwards it as
' GetFieldlong's third argument in place of the fixed False. Every column object comes from the
' row's dtBIL_005 member, so that member must be assigned before any accessor runs. Each accessor
' reads or writes only its own column.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The parameterless getter is the False case of the overload below, because BI5AltreVar
        ''' and BI5AltreVar(False) make the same call and return the same value.
        ''' </summary>
        Public Property BI5AltreVar() As Long
            Get
                ' The column object selects the cell and bridator ColumnName is passed separately, so
                ' both must name the same column. A copied line with only one of them changed
                ' reads one field while reporting another.
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AltreVarColumn), dtBIL_005.BI5AltreVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes take no bolNegative argument, so the value reaches SetField exactly as
                ' the caller supplied it; any effect of the flag is confined to reads.
                SetField(Me(dtBIL_005.BI5AltreVarColumn), value, dtBIL_005.BI5AltreVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overloading on a parameter lets a caller write BI5AltreVar(True) for a flagged read,
        ''' while assignments still go through the parameterless property, which alone has a Set.
        ''' </summary>
        Public ReadOnly Property BI5AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                ' This uses the same cell and column name as the plain getter; only the third
                ' argument differs, coming from the caller instead of being fixed at False.
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AltreVarColumn), dtBIL_005.BI5AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This total is a stored column with bridator own setter. The row computes nothing from the
        ''' other amounts, so keeping totals consistent with their parts is the job of the code that
        ''' writes them.
        ''' </summary>
        Public Property BI5TotVar() As Long
            Get
                ' Me(column) is the DataRow default indexer, so GetFieldlong receives the boxed
                ' cell value, which is DBNull for an empty cell; turning that into a Long is left
                ' to GetFieldlong.
                Return GetFieldlong(Me(Me.dtBIL_005.BI5TotVarColumn), dtBIL_005.BI5TotVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5TotVarColumn), value, dtBIL_005.BI5TotVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Every column repeats this three-accessor pattern, and each accessor names the column
        ''' twice, so a new column means six references that must all point at the same Column
        ''' property.
        ''' </summary>
        Public ReadOnly Property BI5TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5TotVarColumn), dtBIL_005.BI5TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The property type is Long, so amounts with a fractional part must be converted by the
        ''' caller, and under Option Strict On a Double will not compile as the assigned value.
        ''' </summary>
        Public Property BI5Costo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5CostoColumn), dtBIL_005.BI5CostoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5CostoColumn), value, dtBIL_005.BI5CostoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The getter qualifies the table member with Me and the setter does not, but both reach
        ''' the same dtBIL_005 member, so the two forms select the same column.
        ''' </summary>
        Public ReadOnly Property BI5Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5CostoColumn), dtBIL_005.BI5CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The revaluation total and bridator two parts below are independent columns. Setting a part
        ''' leaves the total unchanged.
        ''' </summary>
        Public Property BI5RivalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalTotColumn), dtBIL_005.BI5RivalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5RivalTotColumn), value, dtBIL_005.BI5RivalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalTotColumn), dtBIL_005.BI5RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' For example, if BI5RivalLegge goes from 40 to 100, BI5RivalTot keeps whatever it last
        ''' held, and a caller that wants the total to follow must add the 60 difference itself.
        ''' </summary>
        Public Property BI5RivalLegge() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalLeggeColumn), dtBIL_005.BI5RivalLeggeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5RivalLeggeColumn), value, dtBIL_005.BI5RivalLeggeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalLeggeColumn), dtBIL_005.BI5RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BI5RivalEconomica is stored the same way as BI5RivalLegge, so the two parts can be
        ''' written in any order without one overwriting the other.
        ''' </summary>
        Public Property BI5RivalEconomica() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalEconomicaColumn), dtBIL_005.BI5RivalEconomicaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5RivalEconomicaColumn), value, dtBIL_005.BI5RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5RivalEconomicaColumn), dtBIL_005.BI5RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The amortisation and write-down totals below are plain stored columns like the others,
        ''' and reading them performs no summing over the BI6 detail columns.
        ''' </summary>
        Public Property BI5AmmoTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AmmoTotColumn), dtBIL_005.BI5AmmoTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5AmmoTotColumn), value, dtBIL_005.BI5AmmoTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5AmmoTotColumn), dtBIL_005.BI5AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BI5SvalTot() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5SvalTotColumn), dtBIL_005.BI5SvalTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI5SvalTotColumn), value, dtBIL_005.BI5SvalTotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI5SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI5SvalTotColumn), dtBIL_005.BI5SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BI6 reads its own column only, so it is not derived from the BI6 movement columns that
        ''' follow, and assigning one of those leaves BI6 as stored.
        ''' </summary>
        Public Property BI6() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6Column), dtBIL_005.BI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6Column), value, dtBIL_005.BI6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read of BI6 does not consult Q_BI6 or any other column, so the result
        ''' depends only on this cell and the flag.
        ''' </summary>
        Public ReadOnly Property BI6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6Column), dtBIL_005.BI6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Q_BI6 is stored and read through the same helpers as the other amounts. Nothing in this
        ''' row links bridator value to BI6.
        ''' </summary>
        Public Property Q_BI6() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.Q_BI6Column), dtBIL_005.Q_BI6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.Q_BI6Column), value, dtBIL_005.Q_BI6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q_BI6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.Q_BI6Column), dtBIL_005.Q_BI6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The increase, reclassification and decrease columns each take any Long the caller
        ''' stores, because the setters do not check sign or range before calling SetField.
        ''' </summary>
        Public Property BI6Incre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6IncreColumn), dtBIL_005.BI6IncreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6IncreColumn), value, dtBIL_005.BI6IncreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI6Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6IncreColumn), dtBIL_005.BI6IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BI6Ricla() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6RiclaColumn), dtBIL_005.BI6RiclaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6RiclaColumn), value, dtBIL_005.BI6RiclaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI6Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6RiclaColumn), dtBIL_005.BI6RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A decrease stored as a positive number stays positive in the cell, since no accessor
        ''' here flips the sign on write.
        ''' </summary>
        Public Property BI6Decre() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6DecreColumn), dtBIL_005.BI6DecreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6DecreColumn), value, dtBIL_005.BI6DecreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI6Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6DecreColumn), dtBIL_005.BI6DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BI6Rival is a separate column from BI5RivalTot and its two parts, so a value set here
        ''' does not reach those columns and they do not reach it.
        ''' </summary>
        Public Property BI6Rival() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6RivalColumn), dtBIL_005.BI6RivalColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6RivalColumn), value, dtBIL_005.BI6RivalColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI6Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6RivalColumn), dtBIL_005.BI6RivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BI6Ammo and BI6AmmoConto are distinct columns with separate setters, so keeping any
        ''' relation between them is up to the code that writes them.
        ''' </summary>
        Public Property BI6Ammo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6AmmoColumn), dtBIL_005.BI6AmmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6AmmoColumn), value, dtBIL_005.BI6AmmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI6Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6AmmoColumn), dtBIL_005.BI6AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property BI6AmmoConto() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6AmmoContoColumn), dtBIL_005.BI6AmmoContoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6AmmoContoColumn), value, dtBIL_005.BI6AmmoContoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property BI6AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6AmmoContoColumn), dtBIL_005.BI6AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' BI6UtiFndAmmo follows the same read and write path, so a null cell is resolved inside
        ''' GetFieldlong and not by this property.
        ''' </summary>
        Public Property BI6UtiFndAmmo() As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6UtiFndAmmoColumn), dtBIL_005.BI6UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtBIL_005.BI6UtiFndAmmoColumn), value, dtBIL_005.BI6UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last accessor in the row class, and a column added after it needs its own
        ''' getter, setter and flagged overload written in the same way.
        ''' </summary>
        Public ReadOnly Property BI6UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_005.BI6UtiFndAmmoColumn), dtBIL_005.BI6UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
