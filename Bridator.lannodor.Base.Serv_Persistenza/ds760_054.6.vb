' Gives the nested _760_054Row class of the ds760_054 data set typed access to its columns. Each
' property reads its field through a base-class getter and writes it through SetField, always
' pairing the row value fetched by column with that same column's name. Long-valued columns
' usually come as a pair: a read/write property that calls GetFieldLong with False, and a
' read-only overload that passes a caller-chosen bolNegative flag through unchanged. Short-valued
' columns go through GetFieldShort, which takes no flag. The properties keep no state of their
' own, so every read and write acts directly on the current row.
Imports Bridator.Framework.Base

Partial Public Class ds760_054
    Inherits Serv_DefBase.DataSetBase

    Partial Public Class _760_054Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write view of the TotPerdOrdPiena_II column. The same shape repeats for every Long
        ''' column below, so a change to how one column is read or written should be applied to all
        ''' of them alike.
        ''' </summary>
        Public Property TotPerdOrdPiena_II() As Long
            Get
                ' Me(column) fetches the raw value through the DataRow indexer by DataColumn, and
                ' that column's own ColumnName is passed beside it, so both arguments name the
                ' same field. Passing False here fixes the flag that the overload below lets the
                ' caller choose.
                Return Me.GetFieldLong(Me(dt760_054.TotPerdOrdPiena_IIColumn), _
                dt760_054.TotPerdOrdPiena_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes go through SetField with the same value-plus-name pairing as the getter.
                ' No write path takes the bolNegative flag, so the flag only affects reads.
                Me.SetField(Me(dt760_054.TotPerdOrdPiena_IIColumn), _
                Value, dt760_054.TotPerdOrdPiena_IIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloaded by parameter: TotPerdOrdPiena_II(False) returns exactly what the
        ''' parameterless getter returns, because both make the identical GetFieldLong call. Only
        ''' passing True can change the result. Being ReadOnly, this overload adds no second setter.
        ''' </summary>
        Public ReadOnly Property TotPerdOrdPiena_II(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded untouched, so any effect of bolNegative on the returned
                ' value is decided inside GetFieldLong and nowhere in this class.
                Return Me.GetFieldLong(Me(dt760_054.TotPerdOrdPiena_IIColumn), _
                dt760_054.TotPerdOrdPiena_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdOrdPiena is the counterpart of TotPerdOrdPiena_II and follows the identical
        ''' read/write pattern on its own column.
        ''' </summary>
        Public Property TotPerdOrdPiena() As Long
            Get
                ' If the column reference is changed, change it in both arguments: the indexed
                ' value and the ColumnName must come from the same column object.
                Return Me.GetFieldLong(Me(dt760_054.TotPerdOrdPienaColumn), _
                dt760_054.TotPerdOrdPienaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotPerdOrdPienaColumn), _
                Value, dt760_054.TotPerdOrdPienaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other flagged overloads, calling this with False yields the same value as
        ''' the parameterless TotPerdOrdPiena.
        ''' </summary>
        Public ReadOnly Property TotPerdOrdPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerdOrdPienaColumn), _
                dt760_054.TotPerdOrdPienaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAccCed stands alone, with no _I or _II companion, but it keeps the same getter,
        ''' setter and flag overload.
        ''' </summary>
        Public Property TotAccCed() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotAccCedColumn), _
                dt760_054.TotAccCedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The Long Value is handed to SetField unchanged; no rounding or sign handling
                ' happens in this class.
                Me.SetField(Me(dt760_054.TotAccCedColumn), _
                Value, dt760_054.TotAccCedColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccCed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotAccCedColumn), _
                dt760_054.TotAccCedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumRS61 is a Short column. GetFieldShort receives only the value and column name, so it
        ''' has no bolNegative overload, and the same holds for NumSezI and NumSezII.
        ''' </summary>
        Public Property NumRS61() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_054.NumRS61Column), _
                dt760_054.NumRS61Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is typed Short, so only numbers in the Short range can be stored in this
                ' column through this property.
                Me.SetField(Me(dt760_054.NumRS61Column), _
                Value, dt760_054.NumRS61Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumSezI uses the same Short read/write pattern as NumRS61.
        ''' </summary>
        Public Property NumSezI() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_054.NumSezIColumn), _
                dt760_054.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_054.NumSezIColumn), _
                Value, dt760_054.NumSezIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumSezII is the third Short column and is handled exactly like NumSezI.
        ''' </summary>
        Public Property NumSezII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_054.NumSezIIColumn), _
                dt760_054.NumSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_054.NumSezIIColumn), _
                Value, dt760_054.NumSezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The _I_Ires and _II_Ires groups mirror each other field for field: Min, RedPart, PerPart
        ''' and PerdIll appear in both, while SocSemp appears in the first group only.
        ''' </summary>
        Public Property TotMin_I_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotMin_I_IresColumn), _
                dt760_054.TotMin_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotMin_I_IresColumn), _
                Value, dt760_054.TotMin_I_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of TotMin_I_Ires. Its False result equals the parameterless property's
        ''' result.
        ''' </summary>
        Public ReadOnly Property TotMin_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotMin_I_IresColumn), _
                dt760_054.TotMin_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRedPart_I_Ires follows the Long pattern; its _II twin is further down.
        ''' </summary>
        Public Property TotRedPart_I_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotRedPart_I_IresColumn), _
                dt760_054.TotRedPart_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotRedPart_I_IresColumn), _
                Value, dt760_054.TotRedPart_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedPart_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotRedPart_I_IresColumn), _
                dt760_054.TotRedPart_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerPart_I_Ires repeats the same getter/setter pair on its own column.
        ''' </summary>
        Public Property TotPerPart_I_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerPart_I_IresColumn), _
                dt760_054.TotPerPart_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotPerPart_I_IresColumn), _
                Value, dt760_054.TotPerPart_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPart_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerPart_I_IresColumn), _
                dt760_054.TotPerPart_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdIll_I_Ires ends the set of properties that the _I_Ires and _II_Ires groups share.
        ''' </summary>
        Public Property TotPerdIll_I_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerdIll_I_IresColumn), _
                dt760_054.TotPerdIll_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotPerdIll_I_IresColumn), _
                Value, dt760_054.TotPerdIll_I_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdIll_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerdIll_I_IresColumn), _
                dt760_054.TotPerdIll_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotSocSemp_I_Ires has no _II_Ires counterpart in this class.
        ''' </summary>
        Public Property TotSocSemp_I_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotSocSemp_I_IresColumn), _
                dt760_054.TotSocSemp_I_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotSocSemp_I_IresColumn), _
                Value, dt760_054.TotSocSemp_I_IresColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag overload for TotSocSemp_I_Ires, forwarding bolNegative like every other Long
        ''' overload.
        ''' </summary>
        Public ReadOnly Property TotSocSemp_I_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotSocSemp_I_IresColumn), _
                dt760_054.TotSocSemp_I_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the _II_Ires group, in the same order as the _I_Ires group: Min, RedPart,
        ''' PerPart, PerdIll.
        ''' </summary>
        Public Property TotMin_II_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotMin_II_IresColumn), _
                dt760_054.TotMin_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotMin_II_IresColumn), _
                Value, dt760_054.TotMin_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotMin_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotMin_II_IresColumn), _
                dt760_054.TotMin_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotRedPart_II_Ires mirrors TotRedPart_I_Ires, but reads its own column.
        ''' </summary>
        Public Property TotRedPart_II_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotRedPart_II_IresColumn), _
                dt760_054.TotRedPart_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotRedPart_II_IresColumn), _
                Value, dt760_054.TotRedPart_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotRedPart_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotRedPart_II_IresColumn), _
                dt760_054.TotRedPart_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerPart_II_Ires mirrors TotPerPart_I_Ires on the _II column.
        ''' </summary>
        Public Property TotPerPart_II_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerPart_II_IresColumn), _
                dt760_054.TotPerPart_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotPerPart_II_IresColumn), _
                Value, dt760_054.TotPerPart_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPart_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerPart_II_IresColumn), _
                dt760_054.TotPerPart_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotPerdIll_II_Ires closes the _II_Ires group.
        ''' </summary>
        Public Property TotPerdIll_II_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerdIll_II_IresColumn), _
                dt760_054.TotPerdIll_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.TotPerdIll_II_IresColumn), _
                Value, dt760_054.TotPerdIll_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerdIll_II_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.TotPerdIll_II_IresColumn), _
                dt760_054.TotPerdIll_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The H-prefixed Ires columns follow. H7RedMin_Ires and H7_Ires are separate columns, each
        ''' with its own pair of properties.
        ''' </summary>
        Public Property H7RedMin_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H7RedMin_IresColumn), _
                dt760_054.H7RedMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H7RedMin_IresColumn), _
                Value, dt760_054.H7RedMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7RedMin_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H7RedMin_IresColumn), _
                dt760_054.H7RedMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H7_Ires uses the standard Long getter with False and a plain SetField write.
        ''' </summary>
        Public Property H7_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H7_IresColumn), _
                dt760_054.H7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H7_IresColumn), _
                Value, dt760_054.H7_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H7_IresColumn), _
                dt760_054.H7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H8_Ires repeats the same pattern on its own column.
        ''' </summary>
        Public Property H8_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H8_IresColumn), _
                dt760_054.H8_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H8_IresColumn), _
                Value, dt760_054.H8_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H8_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H8_IresColumn), _
                dt760_054.H8_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H9_Perd_Ires keeps both forms, the parameterless one and the flagged overload.
        ''' </summary>
        Public Property H9_Perd_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H9_Perd_IresColumn), _
                dt760_054.H9_Perd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_054.H9_Perd_IresColumn), _
                Value, dt760_054.H9_Perd_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9_Perd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H9_Perd_IresColumn), _
                dt760_054.H9_Perd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H9PerdOrd_Ires is the only Long property here that has just the parameterless form, so
        ''' every read of this column passes False.
        ''' </summary>
        Public Property H9PerdOrd_Ires() As Long
            Get
                Return Me.GetFieldLong(Me(dt760_054.H9PerdOrd_IresColumn), _
                dt760_054.H9PerdOrd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Its setter writes through SetField exactly like the other Long columns.
                Me.SetField(Me(dt760_054.H9PerdOrd_IresColumn), _
                Value, dt760_054.H9PerdOrd_IresColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
