Option Strict Off
Option Explicit On

Imports System

Partial Public Class ds760_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property RisConOrigine_S47(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.RisConOrigine_S47Column), Me.dt760_044.RisConOrigine_S47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModUtiliEst() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_044.NumModUtiliEstColumn), Me.dt760_044.NumModUtiliEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.NumModUtiliEstColumn), Value, Me.dt760_044.NumModUtiliEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotUtiliDistribuiti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotUtiliDistribuitiColumn), Me.dt760_044.TotUtiliDistribuitiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.TotUtiliDistribuitiColumn), Value, Me.dt760_044.TotUtiliDistribuitiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotUtiliDistribuiti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotUtiliDistribuitiColumn), Me.dt760_044.TotUtiliDistribuitiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredRedditi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredRedditiColumn), Me.dt760_044.TotCredRedditiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.TotCredRedditiColumn), Value, Me.dt760_044.TotCredRedditiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredRedditi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredRedditiColumn), Me.dt760_044.TotCredRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredReddPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredReddPNColumn), Me.dt760_044.TotCredReddPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.TotCredReddPNColumn), Value, Me.dt760_044.TotCredReddPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredReddPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredReddPNColumn), Me.dt760_044.TotCredReddPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredUtiliDist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredUtiliDistColumn), Me.dt760_044.TotCredUtiliDistColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.TotCredUtiliDistColumn), Value, Me.dt760_044.TotCredUtiliDistColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredUtiliDist(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredUtiliDistColumn), Me.dt760_044.TotCredUtiliDistColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredUtiliPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredUtiliPNColumn), Me.dt760_044.TotCredUtiliPNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.TotCredUtiliPNColumn), Value, Me.dt760_044.TotCredUtiliPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredUtiliPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotCredUtiliPNColumn), Me.dt760_044.TotCredUtiliPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModAccCeduto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_044.NumModAccCedutoColumn), Me.dt760_044.NumModAccCedutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.NumModAccCedutoColumn), Value, Me.dt760_044.NumModAccCedutoColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotAccontoCeduto() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotAccontoCedutoColumn), Me.dt760_044.TotAccontoCedutoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.TotAccontoCedutoColumn), Value, Me.dt760_044.TotAccontoCedutoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccontoCeduto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.TotAccontoCedutoColumn), Me.dt760_044.TotAccontoCedutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpNewCostEsPrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostEsPrecColumn), Me.dt760_044.SpNewCostEsPrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.SpNewCostEsPrecColumn), Value, Me.dt760_044.SpNewCostEsPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpNewCostEsPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostEsPrecColumn), Me.dt760_044.SpNewCostEsPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpNewCostEsCorr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostEsCorrColumn), Me.dt760_044.SpNewCostEsCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.SpNewCostEsCorrColumn), Value, Me.dt760_044.SpNewCostEsCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpNewCostEsCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostEsCorrColumn), Me.dt760_044.SpNewCostEsCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpNewCostImpDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostImpDedColumn), Me.dt760_044.SpNewCostImpDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.SpNewCostImpDedColumn), Value, Me.dt760_044.SpNewCostImpDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpNewCostImpDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostImpDedColumn), Me.dt760_044.SpNewCostImpDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpNewCostResiduo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostResiduoColumn), Me.dt760_044.SpNewCostResiduoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.SpNewCostResiduoColumn), Value, Me.dt760_044.SpNewCostResiduoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpNewCostResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.SpNewCostResiduoColumn), Me.dt760_044.SpNewCostResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ErogLib_c2_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_044.ErogLib_c2_FlagColumn), Me.dt760_044.ErogLib_c2_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.ErogLib_c2_FlagColumn), Value, Me.dt760_044.ErogLib_c2_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property UtPerdLeaseBack() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.UtPerdLeaseBackColumn), Me.dt760_044.UtPerdLeaseBackColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.UtPerdLeaseBackColumn), Value, Me.dt760_044.UtPerdLeaseBackColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtPerdLeaseBack(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.UtPerdLeaseBackColumn), Me.dt760_044.UtPerdLeaseBackColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCompPos() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AltriCompPosColumn), Me.dt760_044.AltriCompPosColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AltriCompPosColumn), Value, Me.dt760_044.AltriCompPosColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCompPos(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AltriCompPosColumn), Me.dt760_044.AltriCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IncrLavInterni() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.IncrLavInterniColumn), Me.dt760_044.IncrLavInterniColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.IncrLavInterniColumn), Value, Me.dt760_044.IncrLavInterniColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IncrLavInterni(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.IncrLavInterniColumn), Me.dt760_044.IncrLavInterniColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvPartImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.PlusvPartImpColumn), Me.dt760_044.PlusvPartImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.PlusvPartImpColumn), Value, Me.dt760_044.PlusvPartImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPartImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.PlusvPartImpColumn), Me.dt760_044.PlusvPartImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNoAffNoAmm() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.CompNoAffNoAmmColumn), Me.dt760_044.CompNoAffNoAmmColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.CompNoAffNoAmmColumn), Value, Me.dt760_044.CompNoAffNoAmmColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNoAffNoAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.CompNoAffNoAmmColumn), Me.dt760_044.CompNoAffNoAmmColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AltreSpLavDipColumn), Me.dt760_044.AltreSpLavDipColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_044.AltreSpLavDipColumn), Value, Me.dt760_044.AltreSpLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_044.AltreSpLavDipColumn), Me.dt760_044.AltreSpLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
