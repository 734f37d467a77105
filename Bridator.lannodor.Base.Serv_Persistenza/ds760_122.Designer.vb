Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_122Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_122 As _760_122DataTable
        
        Public Property TN1_DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRSColumn), Me.dt760_122.TN1_DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1_DaRSColumn), value, Me.dt760_122.TN1_DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1_DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_DaRSColumn), Me.dt760_122.TN1_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN1DivMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1DivManColumn), Me.dt760_122.TN1DivManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1DivManColumn), value, Me.dt760_122.TN1DivManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1DivMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1DivManColumn), Me.dt760_122.TN1DivManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN1Div() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1DivColumn), Me.dt760_122.TN1DivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1DivColumn), value, Me.dt760_122.TN1DivColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1Div(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1DivColumn), Me.dt760_122.TN1DivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN1_Legge112Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112ManColumn), Me.dt760_122.TN1_Legge112ManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1_Legge112ManColumn), value, Me.dt760_122.TN1_Legge112ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1_Legge112Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112ManColumn), Me.dt760_122.TN1_Legge112ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN1_Legge112() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112Column), Me.dt760_122.TN1_Legge112Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1_Legge112Column), value, Me.dt760_122.TN1_Legge112Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1_Legge112(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_Legge112Column), Me.dt760_122.TN1_Legge112Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN1_Liber() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_LiberColumn), Me.dt760_122.TN1_LiberColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1_LiberColumn), value, Me.dt760_122.TN1_LiberColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1_Liber(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1_LiberColumn), Me.dt760_122.TN1_LiberColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1Column), Me.dt760_122.TN1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN1Column), value, Me.dt760_122.TN1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN1Column), Me.dt760_122.TN1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2PerdEs_Rip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEs_RipColumn), Me.dt760_122.TN2PerdEs_RipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2PerdEs_RipColumn), value, Me.dt760_122.TN2PerdEs_RipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2PerdEs_Rip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEs_RipColumn), Me.dt760_122.TN2PerdEs_RipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2_DaRJ() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2_DaRJColumn), Me.dt760_122.TN2_DaRJColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2_DaRJColumn), value, Me.dt760_122.TN2_DaRJColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2_DaRJ(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2_DaRJColumn), Me.dt760_122.TN2_DaRJColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2DaRF58() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF58Column), Me.dt760_122.TN2DaRF58Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2DaRF58Column), value, Me.dt760_122.TN2DaRF58Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2DaRF58(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF58Column), Me.dt760_122.TN2DaRF58Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2DaRF60() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF60Column), Me.dt760_122.TN2DaRF60Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2DaRF60Column), value, Me.dt760_122.TN2DaRF60Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2DaRF60(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF60Column), Me.dt760_122.TN2DaRF60Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2DaRF72() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF72Column), Me.dt760_122.TN2DaRF72Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2DaRF72Column), value, Me.dt760_122.TN2DaRF72Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2DaRF72(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2DaRF72Column), Me.dt760_122.TN2DaRF72Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2NoAssog() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2NoAssogColumn), Me.dt760_122.TN2NoAssogColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2NoAssogColumn), value, Me.dt760_122.TN2NoAssogColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2NoAssog(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2NoAssogColumn), Me.dt760_122.TN2NoAssogColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2ProvEs() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2ProvEsColumn), Me.dt760_122.TN2ProvEsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2ProvEsColumn), value, Me.dt760_122.TN2ProvEsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2ProvEs(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2ProvEsColumn), Me.dt760_122.TN2ProvEsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2PerdEs() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEsColumn), Me.dt760_122.TN2PerdEsColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2PerdEsColumn), value, Me.dt760_122.TN2PerdEsColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2PerdEs(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEsColumn), Me.dt760_122.TN2PerdEsColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2PatrNet() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PatrNetColumn), Me.dt760_122.TN2PatrNetColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2PatrNetColumn), value, Me.dt760_122.TN2PatrNetColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2PatrNet(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PatrNetColumn), Me.dt760_122.TN2PatrNetColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN2PerdEcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEccColumn), Me.dt760_122.TN2PerdEccColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN2PerdEccColumn), value, Me.dt760_122.TN2PerdEccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN2PerdEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN2PerdEccColumn), Me.dt760_122.TN2PerdEccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN3_DaRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN3_DaRSColumn), Me.dt760_122.TN3_DaRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN3_DaRSColumn), value, Me.dt760_122.TN3_DaRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN3_DaRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN3_DaRSColumn), Me.dt760_122.TN3_DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TN3_DaRSPiena() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN3_DaRSPienaColumn), Me.dt760_122.TN3_DaRSPienaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_122.TN3_DaRSPienaColumn), value, Me.dt760_122.TN3_DaRSPienaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TN3_DaRSPiena(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_122.TN3_DaRSPienaColumn), Me.dt760_122.TN3_DaRSPienaColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
