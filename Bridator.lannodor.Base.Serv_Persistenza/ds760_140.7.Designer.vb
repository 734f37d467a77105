Partial Public Class ds760_140
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_140Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Tot_U406_Cod99() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].Tot_U406_Cod99Column), [dt760_140].Tot_U406_Cod99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].Tot_U406_Cod99Column), Value, [dt760_140].Tot_U406_Cod99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Tot_U406_Cod99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].Tot_U406_Cod99Column), [dt760_140].Tot_U406_Cod99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PerPrec3Column), [dt760_140].S291PerPrec3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].S291PerPrec3Column), Value, [dt760_140].S291PerPrec3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PerPrec3Column), [dt760_140].S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PerPrec2Column), [dt760_140].S291PerPrec2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].S291PerPrec2Column), Value, [dt760_140].S291PerPrec2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PerPrec2Column), [dt760_140].S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PerPrecColumn), [dt760_140].S291PerPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].S291PerPrecColumn), Value, [dt760_140].S291PerPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PerPrecColumn), [dt760_140].S291PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S291Periodo() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PeriodoColumn), [dt760_140].S291PeriodoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].S291PeriodoColumn), Value, [dt760_140].S291PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S291Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].S291PeriodoColumn), [dt760_140].S291PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN1_S_daRN1c1() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_S_daRN1c1Column), [dt760_140].PN1_S_daRN1c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN1_S_daRN1c1Column), Value, [dt760_140].PN1_S_daRN1c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN1_S_daRN1c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_S_daRN1c1Column), [dt760_140].PN1_S_daRN1c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN1_S_daRN1c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_S_daRN1c1_IresColumn), [dt760_140].PN1_S_daRN1c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN1_S_daRN1c1_IresColumn), Value, [dt760_140].PN1_S_daRN1c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN1_S_daRN1c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_S_daRN1c1_IresColumn), [dt760_140].PN1_S_daRN1c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN1_E_daRN13c3() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_E_daRN13c3Column), [dt760_140].PN1_E_daRN13c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN1_E_daRN13c3Column), Value, [dt760_140].PN1_E_daRN13c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN1_E_daRN13c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_E_daRN13c3Column), [dt760_140].PN1_E_daRN13c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN1_E_daRN13c3_Ires() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_E_daRN13c3_IresColumn), [dt760_140].PN1_E_daRN13c3_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN1_E_daRN13c3_IresColumn), Value, [dt760_140].PN1_E_daRN13c3_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN1_E_daRN13c3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_E_daRN13c3_IresColumn), [dt760_140].PN1_E_daRN13c3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN1_S_daRS113c16() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_S_daRS113c16Column), [dt760_140].PN1_S_daRS113c16Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN1_S_daRS113c16Column), Value, [dt760_140].PN1_S_daRS113c16Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN1_S_daRS113c16(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN1_S_daRS113c16Column), [dt760_140].PN1_S_daRS113c16Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredDiCuiCL_IV() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].TotCredDiCuiCL_IVColumn), [dt760_140].TotCredDiCuiCL_IVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].TotCredDiCuiCL_IVColumn), Value, [dt760_140].TotCredDiCuiCL_IVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredDiCuiCL_IV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].TotCredDiCuiCL_IVColumn), [dt760_140].TotCredDiCuiCL_IVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredDiCuiCS_IV() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].TotCredDiCuiCS_IVColumn), [dt760_140].TotCredDiCuiCS_IVColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].TotCredDiCuiCS_IVColumn), Value, [dt760_140].TotCredDiCuiCS_IVColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredDiCuiCS_IV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].TotCredDiCuiCS_IVColumn), [dt760_140].TotCredDiCuiCS_IVColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN9_S_DaRS462() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9_S_DaRS462Column), [dt760_140].PN9_S_DaRS462Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN9_S_DaRS462Column), Value, [dt760_140].PN9_S_DaRS462Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN9_S_DaRS462(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9_S_DaRS462Column), [dt760_140].PN9_S_DaRS462Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN9_S_DaRF68c9() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9_S_DaRF68c9Column), [dt760_140].PN9_S_DaRF68c9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN9_S_DaRF68c9Column), Value, [dt760_140].PN9_S_DaRF68c9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN9_S_DaRF68c9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9_S_DaRF68c9Column), [dt760_140].PN9_S_DaRF68c9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN9_S_DaRL4c10() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9_S_DaRL4c10Column), [dt760_140].PN9_S_DaRL4c10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN9_S_DaRL4c10Column), Value, [dt760_140].PN9_S_DaRL4c10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN9_S_DaRL4c10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9_S_DaRL4c10Column), [dt760_140].PN9_S_DaRL4c10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN9c4() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9c4Column), [dt760_140].PN9c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN9c4Column), Value, [dt760_140].PN9c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN9c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN9c4Column), [dt760_140].PN9c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN10DaRS411() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN10DaRS411Column), [dt760_140].PN10DaRS411Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN10DaRS411Column), Value, [dt760_140].PN10DaRS411Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN10DaRS411(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN10DaRS411Column), [dt760_140].PN10DaRS411Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PN10DaRS410() As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN10DaRS410Column), [dt760_140].PN10DaRS410Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me([dt760_140].PN10DaRS410Column), Value, [dt760_140].PN10DaRS410Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PN10DaRS410(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me([dt760_140].PN10DaRS410Column), [dt760_140].PN10DaRS410Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
