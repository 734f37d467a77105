Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_005Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtBIL_005 As _BIL_005DataTable
        
        Public Property BI6UtiFndSval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6UtiFndSvalColumn), Me.dtBIL_005.BI6UtiFndSvalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6UtiFndSvalColumn), value, Me.dtBIL_005.BI6UtiFndSvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6UtiFndSval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6UtiFndSvalColumn), Me.dtBIL_005.BI6UtiFndSvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6Sval() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6SvalColumn), Me.dtBIL_005.BI6SvalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6SvalColumn), value, Me.dtBIL_005.BI6SvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6Sval(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6SvalColumn), Me.dtBIL_005.BI6SvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6AltreVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6AltreVarColumn), Me.dtBIL_005.BI6AltreVarColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6AltreVarColumn), value, Me.dtBIL_005.BI6AltreVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6AltreVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6AltreVarColumn), Me.dtBIL_005.BI6AltreVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6TotVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6TotVarColumn), Me.dtBIL_005.BI6TotVarColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6TotVarColumn), value, Me.dtBIL_005.BI6TotVarColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6TotVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6TotVarColumn), Me.dtBIL_005.BI6TotVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6Costo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6CostoColumn), Me.dtBIL_005.BI6CostoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6CostoColumn), value, Me.dtBIL_005.BI6CostoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6Costo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6CostoColumn), Me.dtBIL_005.BI6CostoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6RivalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6RivalTotColumn), Me.dtBIL_005.BI6RivalTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6RivalTotColumn), value, Me.dtBIL_005.BI6RivalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6RivalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6RivalTotColumn), Me.dtBIL_005.BI6RivalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6RivalLegge() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6RivalLeggeColumn), Me.dtBIL_005.BI6RivalLeggeColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6RivalLeggeColumn), value, Me.dtBIL_005.BI6RivalLeggeColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6RivalLegge(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6RivalLeggeColumn), Me.dtBIL_005.BI6RivalLeggeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6RivalEconomica() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6RivalEconomicaColumn), Me.dtBIL_005.BI6RivalEconomicaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6RivalEconomicaColumn), value, Me.dtBIL_005.BI6RivalEconomicaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6RivalEconomica(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6RivalEconomicaColumn), Me.dtBIL_005.BI6RivalEconomicaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6AmmoTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6AmmoTotColumn), Me.dtBIL_005.BI6AmmoTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6AmmoTotColumn), value, Me.dtBIL_005.BI6AmmoTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6AmmoTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6AmmoTotColumn), Me.dtBIL_005.BI6AmmoTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI6SvalTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6SvalTotColumn), Me.dtBIL_005.BI6SvalTotColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI6SvalTotColumn), value, Me.dtBIL_005.BI6SvalTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI6SvalTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI6SvalTotColumn), Me.dtBIL_005.BI6SvalTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7Column), Me.dtBIL_005.BI7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7Column), value, Me.dtBIL_005.BI7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7Column), Me.dtBIL_005.BI7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Q_BI7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BI7Column), Me.dtBIL_005.Q_BI7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.Q_BI7Column), value, Me.dtBIL_005.Q_BI7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_BI7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.Q_BI7Column), Me.dtBIL_005.Q_BI7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Incre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7IncreColumn), Me.dtBIL_005.BI7IncreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7IncreColumn), value, Me.dtBIL_005.BI7IncreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Incre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7IncreColumn), Me.dtBIL_005.BI7IncreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Ricla() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RiclaColumn), Me.dtBIL_005.BI7RiclaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7RiclaColumn), value, Me.dtBIL_005.BI7RiclaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Ricla(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RiclaColumn), Me.dtBIL_005.BI7RiclaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Decre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7DecreColumn), Me.dtBIL_005.BI7DecreColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7DecreColumn), value, Me.dtBIL_005.BI7DecreColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Decre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7DecreColumn), Me.dtBIL_005.BI7DecreColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Rival() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalColumn), Me.dtBIL_005.BI7RivalColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7RivalColumn), value, Me.dtBIL_005.BI7RivalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Rival(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7RivalColumn), Me.dtBIL_005.BI7RivalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BI7Ammo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AmmoColumn), Me.dtBIL_005.BI7AmmoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_005.BI7AmmoColumn), value, Me.dtBIL_005.BI7AmmoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BI7Ammo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.BI7AmmoColumn), Me.dtBIL_005.BI7AmmoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
