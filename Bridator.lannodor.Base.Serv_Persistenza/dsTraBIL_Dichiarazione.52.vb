' Exposes the cells of a _BIL_005 row, nested inside the partial dsTraBIL_Dichiarazione dataset,
' as typed properties. Each numeric column gets a read/write Long property plus a read-only
' overload that takes bolNegative, and each text column gets a single String property. Reads go
' through GetFieldlong or GetFieldString and writes go through SetField. Each call gets the cell,
' found via that column's object on dtBIL_005, together with the column's name. The properties
' keep nothing between calls and none touches another property's column, so they can be read and
' written in any order.
Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

Partial Public Class _BIL_005Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Shares its name with the read-only BTotRival(bolNegative) below; VB picks the overload by
    ''' whether an argument is passed, and only this parameterless form can be assigned.
    ''' </summary>
    Public Property BTotRival() As Long
        Get
            ' The cell is found by bridator DataColumn object rather than by name. The column name is
            ' passed to GetFieldlong as a separate argument. The parameterless getter always
            ' passes False for the flag.
            Return GetFieldlong(Me(dtBIL_005.BTotRivalColumn), dtBIL_005.BTotRivalColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            ' The value and column name go to SetField unchanged; nothing here converts, validates
            ' or range-checks it, so any such rule is whatever SetField applies.
            SetField(Me(dtBIL_005.BTotRivalColumn), Value, dtBIL_005.BTotRivalColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Calling BTotRival(False) gives the same result as the parameterless getter above, since both
    ''' end in the same GetFieldlong call with the same flag.
    ''' </summary>
    Public ReadOnly Property BTotRival(ByVal bolNegative As Boolean) As Long
        Get
            ' The flag is only forwarded; what a True value changes in the returned Long is
            ' decided inside GetFieldlong, not here.
            Return GetFieldlong(Me(dtBIL_005.BTotRivalColumn), dtBIL_005.BTotRivalColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same getter, setter and overload layout as BTotRival, bound to the BTotRicla column.
    ''' </summary>
    Public Property BTotRicla() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotRiclaColumn), dtBIL_005.BTotRiclaColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BTotRiclaColumn), Value, dtBIL_005.BTotRiclaColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so setting BTotRicla always goes through the parameterless property.
    ''' </summary>
    Public ReadOnly Property BTotRicla(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotRiclaColumn), dtBIL_005.BTotRiclaColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Bound to its own BTotAltreVar column; nothing in this class derives it from the other BTot
    ''' values.
    ''' </summary>
    Public Property BTotAltreVar() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotAltreVarColumn), dtBIL_005.BTotAltreVarColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BTotAltreVarColumn), Value, dtBIL_005.BTotAltreVarColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BTotAltreVar(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotAltreVarColumn), dtBIL_005.BTotAltreVarColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Stored as a separate column rather than computed, so it equals BTotRival + BTotRicla +
    ''' BTotAltreVar only if the code filling the row writes it that way; for example, setting
    ''' BTotRival to 100 leaves BTotTotVar unchanged.
    ''' </summary>
    Public Property BTotTotVar() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotTotVarColumn), dtBIL_005.BTotTotVarColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            ' Writing here does not touch the three component columns either; keeping them in step
            ' is up to the caller.
            SetField(Me(dtBIL_005.BTotTotVarColumn), Value, dtBIL_005.BTotTotVarColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BTotTotVar(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotTotVarColumn), dtBIL_005.BTotTotVarColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Follows the same Long pattern on the BTotCosto column.
    ''' </summary>
    Public Property BTotCosto() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotCostoColumn), dtBIL_005.BTotCostoColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BTotCostoColumn), Value, dtBIL_005.BTotCostoColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BTotCosto(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotCostoColumn), dtBIL_005.BTotCostoColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' BTotRivalTot is a different column from BTotRival above; writing one never changes what the
    ''' other returns.
    ''' </summary>
    Public Property BTotRivalTot() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotRivalTotColumn), dtBIL_005.BTotRivalTotColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BTotRivalTotColumn), Value, dtBIL_005.BTotRivalTotColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BTotRivalTot(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotRivalTotColumn), dtBIL_005.BTotRivalTotColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as BTotRivalTot, over the BTotSvalTot column.
    ''' </summary>
    Public Property BTotSvalTot() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotSvalTotColumn), dtBIL_005.BTotSvalTotColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BTotSvalTotColumn), Value, dtBIL_005.BTotSvalTotColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BTotSvalTot(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotSvalTotColumn), dtBIL_005.BTotSvalTotColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Same pattern, over the BTotAmmoTot column.
    ''' </summary>
    Public Property BTotAmmoTot() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotAmmoTotColumn), dtBIL_005.BTotAmmoTotColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BTotAmmoTotColumn), Value, dtBIL_005.BTotAmmoTotColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' The overload forwards bolNegative to the same GetFieldlong call that the getter above makes
    ''' with False.
    ''' </summary>
    Public ReadOnly Property BTotAmmoTot(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BTotAmmoTotColumn), dtBIL_005.BTotAmmoTotColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Text columns read through GetFieldString, which takes no flag, so none of the String
    ''' properties has a bolNegative overload.
    ''' </summary>
    Public Property CommentoMovImmo() As String
        Get
            Return GetFieldString(Me(dtBIL_005.CommentoMovImmoColumn), dtBIL_005.CommentoMovImmoColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            ' Uses the same SetField name as the Long setters; VB resolves the call from the
            ' String argument, so text and numeric writes share one entry point name.
            SetField(Me(dtBIL_005.CommentoMovImmoColumn), Value, dtBIL_005.CommentoMovImmoColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Same String pattern, bound to the CommentoImmo column.
    ''' </summary>
    Public Property CommentoImmo() As String
        Get
            Return GetFieldString(Me(dtBIL_005.CommentoImmoColumn), dtBIL_005.CommentoImmoColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(dtBIL_005.CommentoImmoColumn), Value, dtBIL_005.CommentoImmoColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Text that sits beside the numeric BIII2a and BIII2b groups below; its value is independent
    ''' of them.
    ''' </summary>
    Public Property IntroBIII2() As String
        Get
            Return GetFieldString(Me(dtBIL_005.IntroBIII2Column), dtBIL_005.IntroBIII2Column.ColumnName)
        End Get
        Set(ByVal Value As String)
            SetField(Me(dtBIL_005.IntroBIII2Column), Value, dtBIL_005.IntroBIII2Column.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' BIII2a has the sibling columns Var, Entro, Oltre and Oltre5. Each one is stored and read on
    ''' bridator own, and nothing in this class keeps them consistent with one another, so any
    ''' cross-check between them is up to the caller.
    ''' </summary>
    Public Property BIII2a() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aColumn), dtBIL_005.BIII2aColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2aColumn), Value, dtBIL_005.BIII2aColumn.ColumnName)
        End Set
    End Property

    ''' <summary>
    ''' Like every other bolNegative overload here, it has no setter.
    ''' </summary>
    Public ReadOnly Property BIII2a(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aColumn), dtBIL_005.BIII2aColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' First of the BIII2a siblings; the summary above on their independence applies to each of
    ''' them.
    ''' </summary>
    Public Property BIII2aVar() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aVarColumn), dtBIL_005.BIII2aVarColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2aVarColumn), Value, dtBIL_005.BIII2aVarColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BIII2aVar(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aVarColumn), dtBIL_005.BIII2aVarColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Stored on its own column; nothing reads BIII2a or BIII2aOltre to produce this value.
    ''' </summary>
    Public Property BIII2aEntro() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aEntroColumn), dtBIL_005.BIII2aEntroColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2aEntroColumn), Value, dtBIL_005.BIII2aEntroColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BIII2aEntro(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aEntroColumn), dtBIL_005.BIII2aEntroColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' BIII2aOltre and BIII2aOltre5 are two separate columns; neither one is computed from the
    ''' other.
    ''' </summary>
    Public Property BIII2aOltre() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aOltreColumn), dtBIL_005.BIII2aOltreColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2aOltreColumn), Value, dtBIL_005.BIII2aOltreColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BIII2aOltre(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aOltreColumn), dtBIL_005.BIII2aOltreColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' The column object is BIII2aOltre5Column, so both the cell lookup and the name passed along
    ''' refer to it.
    ''' </summary>
    Public Property BIII2aOltre5() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aOltre5Column), dtBIL_005.BIII2aOltre5Column.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2aOltre5Column), Value, dtBIL_005.BIII2aOltre5Column.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BIII2aOltre5(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2aOltre5Column), dtBIL_005.BIII2aOltre5Column.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' Starts the BIII2b group, which has only the base value and Var here, not the Entro, Oltre
    ''' and Oltre5 columns that BIII2a has.
    ''' </summary>
    Public Property BIII2b() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2bColumn), dtBIL_005.BIII2bColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2bColumn), Value, dtBIL_005.BIII2bColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BIII2b(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2bColumn), dtBIL_005.BIII2bColumn.ColumnName, bolNegative)
        End Get
    End Property

    ''' <summary>
    ''' As with BIII2aVar, this is its own stored value, not the difference between BIII2b and any
    ''' other column.
    ''' </summary>
    Public Property BIII2bVar() As Long
        Get
            Return GetFieldlong(Me(dtBIL_005.BIII2bVarColumn), dtBIL_005.BIII2bVarColumn.ColumnName, False)
        End Get
        Set(ByVal Value As Long)
            SetField(Me(dtBIL_005.BIII2bVarColumn), Value, dtBIL_005.BIII2bVarColumn.ColumnName)
        End Set
    End Property

    Public ReadOnly Property BIII2bVar(ByVal bolNegative As Boolean) As Long
        Get
            ' Last accessor in the row class; it repeats the forwarding of bolNegative used by
            ' every Long overload above.
            Return GetFieldlong(Me(dtBIL_005.BIII2bVarColumn), dtBIL_005.BIII2bVarColumn.ColumnName, bolNegative)
        End Get
    End Property

End Class

End Class
