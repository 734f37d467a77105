Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property BIRival As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIRivalColumn), dtBIL_005.BIRivalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BIRivalColumn), value, dtBIL_005.BIRivalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIRival(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIRivalColumn), dtBIL_005.BIRivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIAmmo As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIAmmoColumn), dtBIL_005.BIAmmoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BIAmmoColumn), value, dtBIL_005.BIAmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIAmmoColumn), dtBIL_005.BIAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BISval As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BISvalColumn), dtBIL_005.BISvalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BISvalColumn), value, dtBIL_005.BISvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BISval(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BISvalColumn), dtBIL_005.BISvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIAltreVar As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIAltreVarColumn), dtBIL_005.BIAltreVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BIAltreVarColumn), value, dtBIL_005.BIAltreVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIAltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIAltreVarColumn), dtBIL_005.BIAltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BITotVar As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BITotVarColumn), dtBIL_005.BITotVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BITotVarColumn), value, dtBIL_005.BITotVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BITotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BITotVarColumn), dtBIL_005.BITotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BICosto As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BICostoColumn), dtBIL_005.BICostoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BICostoColumn), value, dtBIL_005.BICostoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BICosto(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BICostoColumn), dtBIL_005.BICostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIRivalTot As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIRivalTotColumn), dtBIL_005.BIRivalTotColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BIRivalTotColumn), value, dtBIL_005.BIRivalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIRivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIRivalTotColumn), dtBIL_005.BIRivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIAmmoTot As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIAmmoTotColumn), dtBIL_005.BIAmmoTotColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BIAmmoTotColumn), value, dtBIL_005.BIAmmoTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIAmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BIAmmoTotColumn), dtBIL_005.BIAmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BISvalTot As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BISvalTotColumn), dtBIL_005.BISvalTotColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.BISvalTotColumn), value, dtBIL_005.BISvalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BISvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.BISvalTotColumn), dtBIL_005.BISvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IncludiRival As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtBIL_005.IncludiRivalColumn), dtBIL_005.IncludiRivalColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.IncludiRivalColumn), value, dtBIL_005.IncludiRivalColumn.ColumnName)
            End Set
        End Property
        
        Public Property ValIniBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.ValIniBI1DettColumn), dtBIL_005.ValIniBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.ValIniBI1DettColumn), value, dtBIL_005.ValIniBI1DettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValIniBI1Dett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.ValIniBI1DettColumn), dtBIL_005.ValIniBI1DettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CalcValIniBI1D As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtBIL_005.CalcValIniBI1DColumn), dtBIL_005.CalcValIniBI1DColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.CalcValIniBI1DColumn), value, dtBIL_005.CalcValIniBI1DColumn.ColumnName)
            End Set
        End Property
        
        Public Property IncreBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.IncreBI1DettColumn), dtBIL_005.IncreBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.IncreBI1DettColumn), value, dtBIL_005.IncreBI1DettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IncreBI1Dett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.IncreBI1DettColumn), dtBIL_005.IncreBI1DettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DecreBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.DecreBI1DettColumn), dtBIL_005.DecreBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.DecreBI1DettColumn), value, dtBIL_005.DecreBI1DettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DecreBI1Dett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.DecreBI1DettColumn), dtBIL_005.DecreBI1DettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AmmoBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.AmmoBI1DettColumn), dtBIL_005.AmmoBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.AmmoBI1DettColumn), value, dtBIL_005.AmmoBI1DettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmoBI1Dett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.AmmoBI1DettColumn), dtBIL_005.AmmoBI1DettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ArroBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.ArroBI1DettColumn), dtBIL_005.ArroBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.ArroBI1DettColumn), value, dtBIL_005.ArroBI1DettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ArroBI1Dett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.ArroBI1DettColumn), dtBIL_005.ArroBI1DettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ValFinBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.ValFinBI1DettColumn), dtBIL_005.ValFinBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.ValFinBI1DettColumn), value, dtBIL_005.ValFinBI1DettColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ValFinBI1Dett(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.ValFinBI1DettColumn), dtBIL_005.ValFinBI1DettColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_ValFinBI1Dett As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtBIL_005.Q_ValFinBI1DettColumn), dtBIL_005.Q_ValFinBI1DettColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtBIL_005.Q_ValFinBI1DettColumn), value, dtBIL_005.Q_ValFinBI1DettColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
