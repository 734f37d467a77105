Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property BI7AmmoConto() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AmmoContoColumn), Me.dtBIL_005.BI7AmmoContoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7AmmoContoColumn), value, Me.dtBIL_005.BI7AmmoContoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7AmmoConto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AmmoContoColumn), Me.dtBIL_005.BI7AmmoContoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7UtiFndAmmo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7UtiFndAmmoColumn), Me.dtBIL_005.BI7UtiFndAmmoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7UtiFndAmmoColumn), value, Me.dtBIL_005.BI7UtiFndAmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7UtiFndAmmo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7UtiFndAmmoColumn), Me.dtBIL_005.BI7UtiFndAmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7UtiFndSval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7UtiFndSvalColumn), Me.dtBIL_005.BI7UtiFndSvalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7UtiFndSvalColumn), value, Me.dtBIL_005.BI7UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7UtiFndSvalColumn), Me.dtBIL_005.BI7UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Sval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7SvalColumn), Me.dtBIL_005.BI7SvalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7SvalColumn), value, Me.dtBIL_005.BI7SvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7SvalColumn), Me.dtBIL_005.BI7SvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AltreVarColumn), Me.dtBIL_005.BI7AltreVarColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7AltreVarColumn), value, Me.dtBIL_005.BI7AltreVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AltreVarColumn), Me.dtBIL_005.BI7AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7TotVarColumn), Me.dtBIL_005.BI7TotVarColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7TotVarColumn), value, Me.dtBIL_005.BI7TotVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7TotVarColumn), Me.dtBIL_005.BI7TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Costo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7CostoColumn), Me.dtBIL_005.BI7CostoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7CostoColumn), value, Me.dtBIL_005.BI7CostoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7CostoColumn), Me.dtBIL_005.BI7CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7RivalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalTotColumn), Me.dtBIL_005.BI7RivalTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7RivalTotColumn), value, Me.dtBIL_005.BI7RivalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalTotColumn), Me.dtBIL_005.BI7RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7RivalLegge() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalLeggeColumn), Me.dtBIL_005.BI7RivalLeggeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7RivalLeggeColumn), value, Me.dtBIL_005.BI7RivalLeggeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalLeggeColumn), Me.dtBIL_005.BI7RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7RivalEconomica() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalEconomicaColumn), Me.dtBIL_005.BI7RivalEconomicaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7RivalEconomicaColumn), value, Me.dtBIL_005.BI7RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalEconomicaColumn), Me.dtBIL_005.BI7RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7AmmoTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AmmoTotColumn), Me.dtBIL_005.BI7AmmoTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7AmmoTotColumn), value, Me.dtBIL_005.BI7AmmoTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AmmoTotColumn), Me.dtBIL_005.BI7AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7SvalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7SvalTotColumn), Me.dtBIL_005.BI7SvalTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7SvalTotColumn), value, Me.dtBIL_005.BI7SvalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7SvalTotColumn), Me.dtBIL_005.BI7SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIColumn), Me.dtBIL_005.BIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BIColumn), value, Me.dtBIL_005.BIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIColumn), Me.dtBIL_005.BIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_BI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIColumn), Me.dtBIL_005.Q_BIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_BIColumn), value, Me.dtBIL_005.Q_BIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_BI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BIColumn), Me.dtBIL_005.Q_BIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIIncre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIIncreColumn), Me.dtBIL_005.BIIncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BIIncreColumn), value, Me.dtBIL_005.BIIncreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIIncre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIIncreColumn), Me.dtBIL_005.BIIncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIRicla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIRiclaColumn), Me.dtBIL_005.BIRiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BIRiclaColumn), value, Me.dtBIL_005.BIRiclaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIRicla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIRiclaColumn), Me.dtBIL_005.BIRiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BIDecre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIDecreColumn), Me.dtBIL_005.BIDecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BIDecreColumn), value, Me.dtBIL_005.BIDecreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BIDecre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BIDecreColumn), Me.dtBIL_005.BIDecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
