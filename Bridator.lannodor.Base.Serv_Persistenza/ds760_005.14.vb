' Gives each row of the 760_005 table typed Long access to its amount columns, through a row class
' nested in the data set and built on DataRowBase. Every column gets a pair of members: a
' read/write property whose getter calls GetFieldlong with False as the last argument, and a
' read-only overload taking a Boolean that it passes straight through in that position. Reads and
' writes both go through the row's default indexer, using the column object taken from dt760_005.
' Because of that, dt760_005 must be set before any accessor is used. Converting the raw cell
' value to Long is left entirely to the base-class helpers.
Partial Public Class ds760_005
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Reading ReddEsRC_Z gives the same result as ReddEsRC_Z(False). Both pass the raw cell
        ''' from Me(column), which is DBNull.Value when the cell is empty, and leave its conversion
        ''' to Long to GetFieldlong.
        ''' </summary>
        Public Property ReddEsRC_Z() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddEsRC_ZColumn), Me.dt760_005.ReddEsRC_ZColumn.ColumnName, False)
            End Get
            Set
                ' The setter hands SetField three things in order: the cell's current value, the
                ' new Long and the column name. For example, row.ReddEsRC_Z = 1500 passes the old
                ' cell content, then 1500, then the ReddEsRC_Z column name.
                Me.SetField(Me(Me.dt760_005.ReddEsRC_ZColumn), [value], Me.dt760_005.ReddEsRC_ZColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' VB picks this overload by its argument list, so row.ReddEsRC_Z(True) reads through here
        ''' while row.ReddEsRC_Z with no argument uses the read/write property. This overload has no
        ''' setter, so writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property ReddEsRC_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddEsRC_ZColumn), Me.dt760_005.ReddEsRC_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The column object is fetched from dt760_005 on every access rather than stored in the
        ''' row, so each read or write uses whatever column dt760_005 returns at that moment.
        ''' </summary>
        Public Property ReddEsRD_Z() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddEsRD_ZColumn), Me.dt760_005.ReddEsRD_ZColumn.ColumnName, False)
            End Get
            Set
                ' Each setter names the column twice, once to fetch the current cell and once for
                ' its name. Both must refer to the same column, or SetField would receive the
                ' value of one column with the name of another.
                Me.SetField(Me(Me.dt760_005.ReddEsRD_ZColumn), [value], Me.dt760_005.ReddEsRD_ZColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsRD_Z(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddEsRD_ZColumn), Me.dt760_005.ReddEsRD_ZColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The ZTrust columns follow the same pattern of a read/write property plus a Boolean
        ''' overload. The accessors make no range checks of their own, so any Long, negative values
        ''' included, reaches SetField as given.
        ''' </summary>
        Public Property PerdRF_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRF_ZTrustColumn), Me.dt760_005.PerdRF_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdRF_ZTrustColumn), [value], Me.dt760_005.PerdRF_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean flag is not read anywhere in this class. Its only effect is whatever
        ''' GetFieldlong does with its third argument.
        ''' </summary>
        Public ReadOnly Property PerdRF_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRF_ZTrustColumn), Me.dt760_005.PerdRF_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRH_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRH_ZTrustColumn), Me.dt760_005.PerdRH_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdRH_ZTrustColumn), [value], Me.dt760_005.PerdRH_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRH_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRH_ZTrustColumn), Me.dt760_005.PerdRH_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdIll_ZTrust is another separate column. The properties hold no cross-column logic, so
        ''' totals or consistency between these amounts are not enforced at this level.
        ''' </summary>
        Public Property PerdIll_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_ZTrustColumn), Me.dt760_005.PerdIll_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdIll_ZTrustColumn), [value], Me.dt760_005.PerdIll_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdIll_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdIll_ZTrustColumn), Me.dt760_005.PerdIll_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F_1DaRF and F_1DaRF_Ires are distinct columns with distinct accessors, so writing one
        ''' through its setter leaves the other's cell untouched.
        ''' </summary>
        Public Property F_1DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1DaRFColumn), Me.dt760_005.F_1DaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.F_1DaRFColumn), [value], Me.dt760_005.F_1DaRFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F_1DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1DaRFColumn), Me.dt760_005.F_1DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' H_1DaRH and its _Ires counterpart below are likewise stored in separate columns of
        ''' dt760_005 and are read and written independently.
        ''' </summary>
        Public Property H_1DaRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHColumn), Me.dt760_005.H_1DaRHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_1DaRHColumn), [value], Me.dt760_005.H_1DaRHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_1DaRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRHColumn), Me.dt760_005.H_1DaRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' PerdRHSempl_ZTrust has its own column and is not computed from PerdRH_ZTrust. Each value
        ''' comes only from the cell its accessor addresses.
        ''' </summary>
        Public Property PerdRHSempl_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRHSempl_ZTrustColumn), Me.dt760_005.PerdRHSempl_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdRHSempl_ZTrustColumn), [value], Me.dt760_005.PerdRHSempl_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRHSempl_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRHSempl_ZTrustColumn), Me.dt760_005.PerdRHSempl_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdRG_ZTrust() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRG_ZTrustColumn), Me.dt760_005.PerdRG_ZTrustColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdRG_ZTrustColumn), [value], Me.dt760_005.PerdRG_ZTrustColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdRG_ZTrust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRG_ZTrustColumn), Me.dt760_005.PerdRG_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The S113, S166 and S184 accessors differ only in the column they address. Adding a new
        ''' amount means copying a pair and replacing the column reference in all six places it
        ''' appears: twice in the getter, twice in the setter and twice in the overload.
        ''' </summary>
        Public Property S113_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S113_DaPNColumn), Me.dt760_005.S113_DaPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S113_DaPNColumn), [value], Me.dt760_005.S113_DaPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S113_DaPNColumn), Me.dt760_005.S113_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S166_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S166_DaPNColumn), Me.dt760_005.S166_DaPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S166_DaPNColumn), [value], Me.dt760_005.S166_DaPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S166_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S166_DaPNColumn), Me.dt760_005.S166_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184_DaPNColumn), Me.dt760_005.S184_DaPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S184_DaPNColumn), [value], Me.dt760_005.S184_DaPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S184_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184_DaPNColumn), Me.dt760_005.S184_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Because the property type is Long, any non-integer amount has to become a Long before
        ''' assignment, so SetField only ever receives whole numbers from these setters.
        ''' </summary>
        Public Property F_1DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1DaRF_IresColumn), Me.dt760_005.F_1DaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.F_1DaRF_IresColumn), [value], Me.dt760_005.F_1DaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F_1DaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1DaRF_IresColumn), Me.dt760_005.F_1DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property H_1DaRH_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRH_IresColumn), Me.dt760_005.H_1DaRH_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_1DaRH_IresColumn), [value], Me.dt760_005.H_1DaRH_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property H_1DaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRH_IresColumn), Me.dt760_005.H_1DaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S251c1 to S251c5 are five independent columns. Each accessor must name bridator own numbered
        ''' column in all three places, because a slip in the number would silently read or write a
        ''' neighbouring amount.
        ''' </summary>
        Public Property S251c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c1Column), Me.dt760_005.S251c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S251c1Column), [value], Me.dt760_005.S251c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' As with every pair, this overload passes the caller's flag where the parameterless
        ''' getter fixes False, so S251c1(False) and S251c1 read identically.
        ''' </summary>
        Public ReadOnly Property S251c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c1Column), Me.dt760_005.S251c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S251c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c2Column), Me.dt760_005.S251c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S251c2Column), [value], Me.dt760_005.S251c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S251c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c2Column), Me.dt760_005.S251c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S251c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c3Column), Me.dt760_005.S251c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S251c3Column), [value], Me.dt760_005.S251c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S251c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c3Column), Me.dt760_005.S251c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S251c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c4Column), Me.dt760_005.S251c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S251c4Column), [value], Me.dt760_005.S251c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S251c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c4Column), Me.dt760_005.S251c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' S251c5 closes the numbered series. Each of the five reads and writes only its own
        ''' column, with no lookup by index, so reordering or renumbering them means editing every
        ''' reference by hand.
        ''' </summary>
        Public Property S251c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c5Column), Me.dt760_005.S251c5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.S251c5Column), [value], Me.dt760_005.S251c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S251c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c5Column), Me.dt760_005.S251c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
