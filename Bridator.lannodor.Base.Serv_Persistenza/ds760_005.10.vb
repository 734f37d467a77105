' Adds Long-valued accessors for nineteen numeric columns to the typed row of the 760_005 table,
' and routes every read and write through the DataRowBase helpers instead of the raw DataRow
' indexer. Each column gets a read/write property and a read-only overload that takes a Boolean.
' Both getters pass the current cell value, the column object and its name to GetFieldlong, and
' differ only in the flag they forward. Setters give SetField the current cell value, the new
' value and the column name, so conversion and any bookkeeping are left to the base class. Each
' column object is looked up again from the row's dt760_005 table on every access, and nothing is
' cached in the row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_005
    Inherits DataSetBase

    Partial Public Class _760_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase



        ''' <summary>
        ''' The parameterless getter always forwards False as the flag to GetFieldlong. A caller
        ''' that needs the other setting must use the Boolean overload that follows, because this
        ''' property offers no way to change the flag.
        ''' </summary>
        Public Property H_MaxPerd() As Long
            Get
                ' Me(column) is the DataRow indexer, so the cell's current value is passed in as
                ' the first argument, followed by the column's name. Every getter in the class
                ' uses this same three-argument shape.
                Return Me.GetFieldlong(Me(Me.dt760_005.H_MaxPerdColumn), Me.dt760_005.H_MaxPerdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The current cell value is read before the write and passed first, then the new
                ' Long, then the column name. Every setter shares this argument order, so keep it
                ' the same when adding columns.
                Me.SetField(Me(Me.dt760_005.H_MaxPerdColumn), value, Me.dt760_005.H_MaxPerdColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' H_MaxPerd and H_MaxPerd(False) make exactly the same GetFieldlong call, so they return
        ''' the same value. Only H_MaxPerd(True) can differ, and how it differs depends on
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property H_MaxPerd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_MaxPerdColumn), Me.dt760_005.H_MaxPerdColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Redd columns follow the same pattern as H_MaxPerd. A new column needs both members,
        ''' and all three bodies (getter, setter and overload) must name the same Column object, or
        ''' reads and writes will reach different cells.
        ''' </summary>
        Public Property ReddDaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRFColumn), Me.dt760_005.ReddDaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' An assignment always goes through SetField, even when the new value equals the
                ' stored one, because the property itself compares nothing.
                Me.SetField(Me(Me.dt760_005.ReddDaRFColumn), value, Me.dt760_005.ReddDaRFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload has no setter, so an assignment such as row.ReddDaRF = 5 resolves to the
        ''' parameterless property above.
        ''' </summary>
        Public ReadOnly Property ReddDaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRFColumn), Me.dt760_005.ReddDaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The column object and the key string both come from the same dt760_005 column property.
        ''' A renamed column therefore changes the name passed to GetFieldlong and SetField without
        ''' any edit here.
        ''' </summary>
        Public Property ReddImpDaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRFColumn), Me.dt760_005.ReddImpDaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.ReddImpDaRFColumn), value, Me.dt760_005.ReddImpDaRFColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImpDaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRFColumn), Me.dt760_005.ReddImpDaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddDaRG is a separate column from ReddDaRF. Writing one never updates the other,
        ''' because each setter touches only its own cell.
        ''' </summary>
        Public Property ReddDaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRGColumn), Me.dt760_005.ReddDaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.ReddDaRGColumn), value, Me.dt760_005.ReddDaRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddDaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRGColumn), Me.dt760_005.ReddDaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ReddImpDaRG mirrors ReddImpDaRF for the RG column and uses the same False default on its
        ''' plain getter.
        ''' </summary>
        Public Property ReddImpDaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRGColumn), Me.dt760_005.ReddImpDaRGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.ReddImpDaRGColumn), value, Me.dt760_005.ReddImpDaRGColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddImpDaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRGColumn), Me.dt760_005.ReddImpDaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The five PerdDa..._Ires properties (RF, RC, RH, RD, RG) map to independent columns.
        ''' Nothing here sums or cross-checks them, so any relationship between them must be kept by
        ''' the code that fills the row.
        ''' </summary>
        Public Property PerdDaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRF_IresColumn), Me.dt760_005.PerdDaRF_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRF_IresColumn), value, Me.dt760_005.PerdDaRF_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRF_IresColumn), Me.dt760_005.PerdDaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same accessor pair as PerdDaRF_Ires, bound to PerdDaRC_IresColumn in the getter, the
        ''' setter and the overload.
        ''' </summary>
        Public Property PerdDaRC_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRC_IresColumn), Me.dt760_005.PerdDaRC_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRC_IresColumn), value, Me.dt760_005.PerdDaRC_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRC_IresColumn), Me.dt760_005.PerdDaRC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdDaRH_Ires reads and writes only its own column. Setting it leaves the other PerdDa
        ''' values untouched.
        ''' </summary>
        Public Property PerdDaRH_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRH_IresColumn), Me.dt760_005.PerdDaRH_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRH_IresColumn), value, Me.dt760_005.PerdDaRH_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRH_IresColumn), Me.dt760_005.PerdDaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdDaRD_Ires keeps the same shape: False on the plain getter, and the caller's flag on
        ''' the overload.
        ''' </summary>
        Public Property PerdDaRD_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRD_IresColumn), Me.dt760_005.PerdDaRD_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRD_IresColumn), value, Me.dt760_005.PerdDaRD_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRD_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRD_IresColumn), Me.dt760_005.PerdDaRD_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' PerdDaRG_Ires is the last of the PerdDa group. The next accessors switch to
        ''' letter-and-number column names.
        ''' </summary>
        Public Property PerdDaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRG_IresColumn), Me.dt760_005.PerdDaRG_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.PerdDaRG_IresColumn), value, Me.dt760_005.PerdDaRG_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property PerdDaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRG_IresColumn), Me.dt760_005.PerdDaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The F and G ..._Ires accessors use the suffixes 1, 3, 4 and 5, and H has only suffix 1.
        ''' This class has no F_2_Ires or G_2_Ires accessor, so code that loops over these by number
        ''' must skip 2.
        ''' </summary>
        Public Property F_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1_IresColumn), Me.dt760_005.F_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.F_1_IresColumn), value, Me.dt760_005.F_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reading F_1_Ires(False) is the same as reading F_1_Ires; only a True flag sends a
        ''' different argument to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1_IresColumn), Me.dt760_005.F_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F_3_Ires follows the same getter, setter and overload shape as F_1_Ires, with its own
        ''' column object.
        ''' </summary>
        Public Property F_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3_IresColumn), Me.dt760_005.F_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.F_3_IresColumn), value, Me.dt760_005.F_3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3_IresColumn), Me.dt760_005.F_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F_4_Ires is a separate cell. A value assigned here does not reach F_3_Ires or F_5_Ires.
        ''' </summary>
        Public Property F_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4_IresColumn), Me.dt760_005.F_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.F_4_IresColumn), value, Me.dt760_005.F_4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4_IresColumn), Me.dt760_005.F_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F_5_Ires closes the F group. The G group that follows repeats the same four suffixes.
        ''' </summary>
        Public Property F_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5_IresColumn), Me.dt760_005.F_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.F_5_IresColumn), value, Me.dt760_005.F_5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5_IresColumn), Me.dt760_005.F_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G_1_Ires begins the G group, which is bound to the G_n_IresColumn objects of the same
        ''' table.
        ''' </summary>
        Public Property G_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1_IresColumn), Me.dt760_005.G_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.G_1_IresColumn), value, Me.dt760_005.G_1_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1_IresColumn), Me.dt760_005.G_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G_3_Ires reads with a False flag unless the Boolean overload below is used.
        ''' </summary>
        Public Property G_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3_IresColumn), Me.dt760_005.G_3_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.G_3_IresColumn), value, Me.dt760_005.G_3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3_IresColumn), Me.dt760_005.G_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G_4_Ires writes through SetField with the previous cell value first, like every other
        ''' setter.
        ''' </summary>
        Public Property G_4_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4_IresColumn), Me.dt760_005.G_4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.G_4_IresColumn), value, Me.dt760_005.G_4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4_IresColumn), Me.dt760_005.G_4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' G_5_Ires is the last G accessor and has no matching H_5_Ires in this class.
        ''' </summary>
        Public Property G_5_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5_IresColumn), Me.dt760_005.G_5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.G_5_IresColumn), value, Me.dt760_005.G_5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5_IresColumn), Me.dt760_005.G_5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' H_1_Ires is the only H_n_Ires column exposed here, and it uses the same Long conversion
        ''' path as the others.
        ''' </summary>
        Public Property H_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1_IresColumn), Me.dt760_005.H_1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.H_1_IresColumn), value, Me.dt760_005.H_1_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload lets callers pass their own flag for H_1_Ires. Writes still go
        ''' through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property H_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1_IresColumn), Me.dt760_005.H_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
