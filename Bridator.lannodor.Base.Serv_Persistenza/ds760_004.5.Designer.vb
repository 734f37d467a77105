Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_004
    Inherits DataSetBase
    
    Partial Public Class _760_004Row
        Inherits DataRowBase
        
        Public Property S2c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S2c3Column), Me.dt760_004.S2c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S2c3Column), value, Me.dt760_004.S2c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S2c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S2c3Column), Me.dt760_004.S2c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S2c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S2c4Column), Me.dt760_004.S2c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S2c4Column), value, Me.dt760_004.S2c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S2c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S2c4Column), Me.dt760_004.S2c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S3c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c1Column), Me.dt760_004.S3c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S3c1Column), value, Me.dt760_004.S3c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S3c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c1Column), Me.dt760_004.S3c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S3c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c2Column), Me.dt760_004.S3c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S3c2Column), value, Me.dt760_004.S3c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S3c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c2Column), Me.dt760_004.S3c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S3c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c3Column), Me.dt760_004.S3c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S3c3Column), value, Me.dt760_004.S3c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S3c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c3Column), Me.dt760_004.S3c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S3c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c4Column), Me.dt760_004.S3c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S3c4Column), value, Me.dt760_004.S3c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S3c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S3c4Column), Me.dt760_004.S3c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S4c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c1Column), Me.dt760_004.S4c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S4c1Column), value, Me.dt760_004.S4c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S4c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c1Column), Me.dt760_004.S4c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S4c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c2Column), Me.dt760_004.S4c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S4c2Column), value, Me.dt760_004.S4c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S4c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c2Column), Me.dt760_004.S4c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S4c3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c3Column), Me.dt760_004.S4c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S4c3Column), value, Me.dt760_004.S4c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S4c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c3Column), Me.dt760_004.S4c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S4c4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c4Column), Me.dt760_004.S4c4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.S4c4Column), value, Me.dt760_004.S4c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S4c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.S4c4Column), Me.dt760_004.S4c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModSocAgr() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_004.NumModSocAgrColumn), Me.dt760_004.NumModSocAgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.NumModSocAgrColumn), value, Me.dt760_004.NumModSocAgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagUlterioreDed() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_004.FlagUlterioreDedColumn), Me.dt760_004.FlagUlterioreDedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.FlagUlterioreDedColumn), value, Me.dt760_004.FlagUlterioreDedColumn.ColumnName)
            End Set
        End Property
        
        Public Property UnicoStpRS() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.UnicoStpRSColumn), Me.dt760_004.UnicoStpRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.UnicoStpRSColumn), value, Me.dt760_004.UnicoStpRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property PlusvResidenzaEstero() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.PlusvResidenzaEsteroColumn), Me.dt760_004.PlusvResidenzaEsteroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.PlusvResidenzaEsteroColumn), value, Me.dt760_004.PlusvResidenzaEsteroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvResidenzaEstero(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.PlusvResidenzaEsteroColumn), Me.dt760_004.PlusvResidenzaEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagIMU() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_004.FlagIMUColumn), Me.dt760_004.FlagIMUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.FlagIMUColumn), value, Me.dt760_004.FlagIMUColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImuDed() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.ImuDedColumn), Me.dt760_004.ImuDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.ImuDedColumn), value, Me.dt760_004.ImuDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImuDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.ImuDedColumn), Me.dt760_004.ImuDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdTrasf_TOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.PerdTrasf_TOTColumn), Me.dt760_004.PerdTrasf_TOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.PerdTrasf_TOTColumn), value, Me.dt760_004.PerdTrasf_TOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdTrasf_TOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.PerdTrasf_TOTColumn), Me.dt760_004.PerdTrasf_TOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdTrasf_TOTIres() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.PerdTrasf_TOTIresColumn), Me.dt760_004.PerdTrasf_TOTIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.PerdTrasf_TOTIresColumn), value, Me.dt760_004.PerdTrasf_TOTIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdTrasf_TOTIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.PerdTrasf_TOTIresColumn), Me.dt760_004.PerdTrasf_TOTIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RendNozionale() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.RendNozionaleColumn), Me.dt760_004.RendNozionaleColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.RendNozionaleColumn), value, Me.dt760_004.RendNozionaleColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RendNozionale(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.RendNozionaleColumn), Me.dt760_004.RendNozionaleColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarburanti() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.DedCarburantiColumn), Me.dt760_004.DedCarburantiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.DedCarburantiColumn), value, Me.dt760_004.DedCarburantiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarburanti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.DedCarburantiColumn), Me.dt760_004.DedCarburantiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AlloggiSociali() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AlloggiSocialiColumn), Me.dt760_004.AlloggiSocialiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.AlloggiSocialiColumn), value, Me.dt760_004.AlloggiSocialiColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
