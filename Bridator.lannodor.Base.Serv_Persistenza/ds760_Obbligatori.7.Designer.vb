Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents single row of the DataTable.
    '''</summary>
    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Gets or sets the value of the TotPerdite_1 column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property TotPerdite_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_1Column), Me.dt760_005.TotPerdite_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotPerdite_1Column), value, Me.dt760_005.TotPerdite_1Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the TotPerdite_1 column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property TotPerdite_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_1Column), Me.dt760_005.TotPerdite_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the TotPerdite_2 column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property TotPerdite_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_2Column), Me.dt760_005.TotPerdite_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotPerdite_2Column), value, Me.dt760_005.TotPerdite_2Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the TotPerdite_2 column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property TotPerdite_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_2Column), Me.dt760_005.TotPerdite_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the TotPerdite_3 column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property TotPerdite_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_3Column), Me.dt760_005.TotPerdite_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotPerdite_3Column), value, Me.dt760_005.TotPerdite_3Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the TotPerdite_3 column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property TotPerdite_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_3Column), Me.dt760_005.TotPerdite_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the TotPerdite_4 column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property TotPerdite_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_4Column), Me.dt760_005.TotPerdite_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotPerdite_4Column), value, Me.dt760_005.TotPerdite_4Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the TotPerdite_4 column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property TotPerdite_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_4Column), Me.dt760_005.TotPerdite_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the TotPerdite_5 column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property TotPerdite_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_5Column), Me.dt760_005.TotPerdite_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotPerdite_5Column), value, Me.dt760_005.TotPerdite_5Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the TotPerdite_5 column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property TotPerdite_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_5Column), Me.dt760_005.TotPerdite_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the TotPerdite_6 column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property TotPerdite_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_6Column), Me.dt760_005.TotPerdite_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.TotPerdite_6Column), value, Me.dt760_005.TotPerdite_6Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the TotPerdite_6 column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property TotPerdite_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.TotPerdite_6Column), Me.dt760_005.TotPerdite_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the H_MaxPerd column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property H_MaxPerd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_MaxPerdColumn), Me.dt760_005.H_MaxPerdColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.H_MaxPerdColumn), value, Me.dt760_005.H_MaxPerdColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the H_MaxPerd column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property H_MaxPerd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_MaxPerdColumn), Me.dt760_005.H_MaxPerdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the ReddDaRF column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property ReddDaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRFColumn), Me.dt760_005.ReddDaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddDaRFColumn), value, Me.dt760_005.ReddDaRFColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the ReddDaRF column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property ReddDaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRFColumn), Me.dt760_005.ReddDaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the ReddImpDaRF column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property ReddImpDaRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRFColumn), Me.dt760_005.ReddImpDaRFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddImpDaRFColumn), value, Me.dt760_005.ReddImpDaRFColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the ReddImpDaRF column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property ReddImpDaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRFColumn), Me.dt760_005.ReddImpDaRFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the ReddDaRG column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property ReddDaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRGColumn), Me.dt760_005.ReddDaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddDaRGColumn), value, Me.dt760_005.ReddDaRGColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the ReddDaRG column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property ReddDaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddDaRGColumn), Me.dt760_005.ReddDaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the ReddImpDaRG column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property ReddImpDaRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRGColumn), Me.dt760_005.ReddImpDaRGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.ReddImpDaRGColumn), value, Me.dt760_005.ReddImpDaRGColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the ReddImpDaRG column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property ReddImpDaRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.ReddImpDaRGColumn), Me.dt760_005.ReddImpDaRGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the PerdDaRF_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property PerdDaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRF_IresColumn), Me.dt760_005.PerdDaRF_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdDaRF_IresColumn), value, Me.dt760_005.PerdDaRF_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the PerdDaRF_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property PerdDaRF_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRF_IresColumn), Me.dt760_005.PerdDaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the PerdDaRC_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property PerdDaRC_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRC_IresColumn), Me.dt760_005.PerdDaRC_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdDaRC_IresColumn), value, Me.dt760_005.PerdDaRC_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the PerdDaRC_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property PerdDaRC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRC_IresColumn), Me.dt760_005.PerdDaRC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the PerdDaRH_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property PerdDaRH_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRH_IresColumn), Me.dt760_005.PerdDaRH_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdDaRH_IresColumn), value, Me.dt760_005.PerdDaRH_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the PerdDaRH_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property PerdDaRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRH_IresColumn), Me.dt760_005.PerdDaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the PerdDaRD_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property PerdDaRD_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRD_IresColumn), Me.dt760_005.PerdDaRD_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdDaRD_IresColumn), value, Me.dt760_005.PerdDaRD_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the PerdDaRD_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property PerdDaRD_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRD_IresColumn), Me.dt760_005.PerdDaRD_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the PerdDaRG_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property PerdDaRG_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRG_IresColumn), Me.dt760_005.PerdDaRG_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.PerdDaRG_IresColumn), value, Me.dt760_005.PerdDaRG_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the PerdDaRG_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property PerdDaRG_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdDaRG_IresColumn), Me.dt760_005.PerdDaRG_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the F_1_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property F_1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1_IresColumn), Me.dt760_005.F_1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.F_1_IresColumn), value, Me.dt760_005.F_1_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the F_1_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property F_1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1_IresColumn), Me.dt760_005.F_1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Gets or sets the value of the F_3_Ires column in the require format (Int64). 
        '''with Negative Values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public Property F_3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3_IresColumn), Me.dt760_005.F_3_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_005.F_3_IresColumn), value, Me.dt760_005.F_3_IresColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Gets the value of the F_3_Ires column in the require format (Int64). 
        '''optionally with negative values
        '''</summary>
        '''<remarks>Allowed DBNull.</remarks>
        Public ReadOnly Property F_3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3_IresColumn), Me.dt760_005.F_3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
