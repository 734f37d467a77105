' Adds typed properties to the _760_100Row row class of the dsAnagrafica760 data set, one per
' column of the dt760_100 table. Each getter reads the raw cell through the row indexer keyed by
' the column object and passes it, with that column's name, to a base-class helper: GetFieldShort
' for Short columns and GetFieldlong for Long ones. Each setter passes the value and the column
' name to SetField. Each Long column has two properties: a read-write one that always passes False
' as the helper's last argument, and a read-only overload that lets the caller choose that
' argument. The properties share no state except the row itself, so callers can use them in any
' order.
Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Short counters hold -32768 to 32767, and the Short parameter keeps values outside that
        ''' range from reaching SetField through this setter. Each accessor passes the column's
        ''' value and bridator name taken from the same column object. A copied accessor that mixes two
        ''' columns would read one field and report another.
        ''' </summary>
        Public Property NumE_Irap_8() As Short
            Get
                ' The row indexer picks the cell by the column object rather than by name, so a
                ' column object from a table other than this row's makes the indexer throw
                ' ArgumentException before GetFieldShort runs.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_8Column), dt760_100.NumE_Irap_8Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_8Column), value, dt760_100.NumE_Irap_8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The NumE_Irap properties differ only in the column they name. To add one, copy an
        ''' existing property and change the column in all four places, two in the getter and two in
        ''' the setter.
        ''' </summary>
        Public Property NumE_Irap_Funz() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_FunzColumn), dt760_100.NumE_Irap_FunzColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_FunzColumn), value, dt760_100.NumE_Irap_FunzColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Irap_Pubb() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_PubbColumn), dt760_100.NumE_Irap_PubbColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_PubbColumn), value, dt760_100.NumE_Irap_PubbColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Irap_SezV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_Irap_SezVColumn), dt760_100.NumE_Irap_SezVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_Irap_SezVColumn), value, dt760_100.NumE_Irap_SezVColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_IrapIS() As Short
            Get
                ' NumE_IrapIS, IK and IR and their _Amm and _Funz variants each use a distinct
                ' column. If a getter and its setter name different columns, reads and writes go
                ' to different cells and no compile error appears.
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapISColumn), dt760_100.NumE_IrapISColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapISColumn), value, dt760_100.NumE_IrapISColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_IrapIK() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapIKColumn), dt760_100.NumE_IrapIKColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapIKColumn), value, dt760_100.NumE_IrapIKColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_IrapIR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapIRColumn), dt760_100.NumE_IrapIRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapIRColumn), value, dt760_100.NumE_IrapIRColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_IrapIR_Amm() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapIR_AmmColumn), dt760_100.NumE_IrapIR_AmmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapIR_AmmColumn), value, dt760_100.NumE_IrapIR_AmmColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_IrapIS_Amm() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapIS_AmmColumn), dt760_100.NumE_IrapIS_AmmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapIS_AmmColumn), value, dt760_100.NumE_IrapIS_AmmColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_IrapIR_Funz() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_IrapIR_FunzColumn), dt760_100.NumE_IrapIR_FunzColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_IrapIR_FunzColumn), value, dt760_100.NumE_IrapIR_FunzColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumE_TR, NumE_OP and NumE_CE use the same Short pattern as the group above. Nothing in
        ''' this row class links their values, so writing one never updates another.
        ''' </summary>
        Public Property NumE_TR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_TRColumn), dt760_100.NumE_TRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_TRColumn), value, dt760_100.NumE_TRColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_OP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_OPColumn), dt760_100.NumE_OPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_OPColumn), value, dt760_100.NumE_OPColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_CEColumn), dt760_100.NumE_CEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_CEColumn), value, dt760_100.NumE_CEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This property and the _B and _C variants below each map to their own column. A suffixed
        ''' value is stored and read independently and is not derived from its unsuffixed sibling.
        ''' </summary>
        Public Property NumE_CESezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_CESezIColumn), dt760_100.NumE_CESezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_CESezIColumn), value, dt760_100.NumE_CESezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezI_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_CESezI_BColumn), dt760_100.NumE_CESezI_BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_CESezI_BColumn), value, dt760_100.NumE_CESezI_BColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_CESezIIColumn), dt760_100.NumE_CESezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_CESezIIColumn), value, dt760_100.NumE_CESezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezII_B() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_CESezII_BColumn), dt760_100.NumE_CESezII_BColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_CESezII_BColumn), value, dt760_100.NumE_CESezII_BColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_CESezII_C() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_CESezII_CColumn), dt760_100.NumE_CESezII_CColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_CESezII_CColumn), value, dt760_100.NumE_CESezII_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumE_PN and the NumE_PNSez properties below read and write separate columns. The row
        ''' computes no total across them, so any sum has to be made by the caller.
        ''' </summary>
        Public Property NumE_PN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_PNColumn), dt760_100.NumE_PNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_PNColumn), value, dt760_100.NumE_PNColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezIV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_PNSezIVColumn), dt760_100.NumE_PNSezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_PNSezIVColumn), value, dt760_100.NumE_PNSezIVColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_PNSezVColumn), dt760_100.NumE_PNSezVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_PNSezVColumn), value, dt760_100.NumE_PNSezVColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezVI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_PNSezVIColumn), dt760_100.NumE_PNSezVIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_PNSezVIColumn), value, dt760_100.NumE_PNSezVIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_PNSezVII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumE_PNSezVIIColumn), dt760_100.NumE_PNSezVIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_100.NumE_PNSezVIIColumn), value, dt760_100.NumE_PNSezVIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading E_NumTer with no argument gives the same result as E_NumTer(False), because both
        ''' reach GetFieldlong with the same cell and name and the same third argument. Assignment
        ''' always binds to this parameterless property, because the overload below has no setter.
        ''' </summary>
        Public Property E_NumTer() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_100.E_NumTerColumn), dt760_100.E_NumTerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_100.E_NumTerColumn), value, dt760_100.E_NumTerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets this read-only property share its name with the one above because the parameter
        ''' lists differ. A caller writes row.E_NumTer(True) to pass True through to GetFieldlong,
        ''' and what that flag does to the value is decided there.
        ''' </summary>
        Public ReadOnly Property E_NumTer(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_100.E_NumTerColumn), dt760_100.E_NumTerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E_NumFab repeats the E_NumTer pairing on its own column. When adding a Long column,
        ''' point both members of the pair at the same column, or the overload reads a different
        ''' field from the property it appears to extend.
        ''' </summary>
        Public Property E_NumFab() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_100.E_NumFabColumn), dt760_100.E_NumFabColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_100.E_NumFabColumn), value, dt760_100.E_NumFabColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like E_NumTer(bolNegative), this overload is read-only, so code that stores a value must
        ''' use E_NumFab without an argument.
        ''' </summary>
        Public ReadOnly Property E_NumFab(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_100.E_NumFabColumn), dt760_100.E_NumFabColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumS_RX is a Short, unlike the Long counters around it, so it has no bolNegative
        ''' overload and bridator getter goes through GetFieldShort.
        ''' </summary>
        Public Property NumS_RX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_100.NumS_RXColumn), dt760_100.NumS_RXColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The setter takes a Short, so a Long held by the caller, for example a value read
                ' from E_NumFab, needs a narrowing conversion before it can be assigned here. A
                ' Long of 70000 would overflow at that conversion, in the caller, before this
                ' setter runs.
                Me.SetField(Me(Me.dt760_100.NumS_RXColumn), value, dt760_100.NumS_RXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S_NumRH_I follows the same Long pattern as E_NumTer and E_NumFab: the default read
        ''' passes False, and the overload below lets the caller set that flag.
        ''' </summary>
        Public Property S_NumRH_I() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_100.S_NumRH_IColumn), dt760_100.S_NumRH_IColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_100.S_NumRH_IColumn), value, dt760_100.S_NumRH_IColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload uses the same column and name as the property above, so both read the same
        ''' stored cell and differ only in the flag passed to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S_NumRH_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_100.S_NumRH_IColumn), dt760_100.S_NumRH_IColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
