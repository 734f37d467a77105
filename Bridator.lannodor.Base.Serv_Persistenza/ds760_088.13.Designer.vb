Imports System
Imports System.Data

Partial Public Class ds760_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property StatoMessaggiRC() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRCColumn), Me.dt760_088.StatoMessaggiRCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRCColumn), value, Me.dt760_088.StatoMessaggiRCColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRDColumn), Me.dt760_088.StatoMessaggiRDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRDColumn), value, Me.dt760_088.StatoMessaggiRDColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiREColumn), Me.dt760_088.StatoMessaggiREColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiREColumn), value, Me.dt760_088.StatoMessaggiREColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRFColumn), Me.dt760_088.StatoMessaggiRFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRFColumn), value, Me.dt760_088.StatoMessaggiRFColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRGColumn), Me.dt760_088.StatoMessaggiRGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRGColumn), value, Me.dt760_088.StatoMessaggiRGColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRHColumn), Me.dt760_088.StatoMessaggiRHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRHColumn), value, Me.dt760_088.StatoMessaggiRHColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRIColumn), Me.dt760_088.StatoMessaggiRIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRIColumn), value, Me.dt760_088.StatoMessaggiRIColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRI2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRI2Column), Me.dt760_088.StatoMessaggiRI2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRI2Column), value, Me.dt760_088.StatoMessaggiRI2Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRJ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRJColumn), Me.dt760_088.StatoMessaggiRJColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRJColumn), value, Me.dt760_088.StatoMessaggiRJColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRK() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRKColumn), Me.dt760_088.StatoMessaggiRKColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRKColumn), value, Me.dt760_088.StatoMessaggiRKColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRL() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRLColumn), Me.dt760_088.StatoMessaggiRLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRLColumn), value, Me.dt760_088.StatoMessaggiRLColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRMColumn), Me.dt760_088.StatoMessaggiRMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRMColumn), value, Me.dt760_088.StatoMessaggiRMColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRNColumn), Me.dt760_088.StatoMessaggiRNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRNColumn), value, Me.dt760_088.StatoMessaggiRNColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRO() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiROColumn), Me.dt760_088.StatoMessaggiROColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiROColumn), value, Me.dt760_088.StatoMessaggiROColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRO2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRO2Column), Me.dt760_088.StatoMessaggiRO2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRO2Column), value, Me.dt760_088.StatoMessaggiRO2Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRQ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRQColumn), Me.dt760_088.StatoMessaggiRQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRQColumn), value, Me.dt760_088.StatoMessaggiRQColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRSColumn), Me.dt760_088.StatoMessaggiRSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRSColumn), value, Me.dt760_088.StatoMessaggiRSColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRT() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRTColumn), Me.dt760_088.StatoMessaggiRTColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRTColumn), value, Me.dt760_088.StatoMessaggiRTColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRU() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRUColumn), Me.dt760_088.StatoMessaggiRUColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRUColumn), value, Me.dt760_088.StatoMessaggiRUColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRV() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRVColumn), Me.dt760_088.StatoMessaggiRVColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRVColumn), value, Me.dt760_088.StatoMessaggiRVColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRV2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRV2Column), Me.dt760_088.StatoMessaggiRV2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRV2Column), value, Me.dt760_088.StatoMessaggiRV2Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRW() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRWColumn), Me.dt760_088.StatoMessaggiRWColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRWColumn), value, Me.dt760_088.StatoMessaggiRWColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRXColumn), Me.dt760_088.StatoMessaggiRXColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRXColumn), value, Me.dt760_088.StatoMessaggiRXColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiRZ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiRZColumn), Me.dt760_088.StatoMessaggiRZColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiRZColumn), value, Me.dt760_088.StatoMessaggiRZColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiSOCNOOP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiSOCNOOPColumn), Me.dt760_088.StatoMessaggiSOCNOOPColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiSOCNOOPColumn), value, Me.dt760_088.StatoMessaggiSOCNOOPColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiTN() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiTNColumn), Me.dt760_088.StatoMessaggiTNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiTNColumn), value, Me.dt760_088.StatoMessaggiTNColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiTR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiTRColumn), Me.dt760_088.StatoMessaggiTRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiTRColumn), value, Me.dt760_088.StatoMessaggiTRColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoMessaggiVO() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.StatoMessaggiVOColumn), Me.dt760_088.StatoMessaggiVOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.StatoMessaggiVOColumn), value, Me.dt760_088.StatoMessaggiVOColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarImpCaFi() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatVarImpCaFiColumn), Me.dt760_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_088.DatVarImpCaFiColumn), value, Me.dt760_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
