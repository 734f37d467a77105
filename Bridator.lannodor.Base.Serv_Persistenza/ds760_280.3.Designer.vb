Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_280
    Inherits DataSetBase

    Partial Public Class _760_280Row
        Inherits DataRowBase
        
        Public Overloads Property EsIniMerci_Min() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniMerci_MinColumn), Me.dt760_280.EsIniMerci_MinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.EsIniMerci_MinColumn), value, Me.dt760_280.EsIniMerci_MinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property EsIniMerci_Min(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.EsIniMerci_MinColumn), Me.dt760_280.EsIniMerci_MinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property RimFinMerci_Min() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RimFinMerci_MinColumn), Me.dt760_280.RimFinMerci_MinColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.RimFinMerci_MinColumn), value, Me.dt760_280.RimFinMerci_MinColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property RimFinMerci_Min(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RimFinMerci_MinColumn), Me.dt760_280.RimFinMerci_MinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property CostoGodi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.CostoGodiColumn), Me.dt760_280.CostoGodiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.CostoGodiColumn), value, Me.dt760_280.CostoGodiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property CostoGodi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.CostoGodiColumn), Me.dt760_280.CostoGodiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property SpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeseLavDipColumn), Me.dt760_280.SpeseLavDipColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.SpeseLavDipColumn), value, Me.dt760_280.SpeseLavDipColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property SpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.SpeseLavDipColumn), Me.dt760_280.SpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property QuoAmmSpe() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.QuoAmmSpeColumn), Me.dt760_280.QuoAmmSpeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.QuoAmmSpeColumn), value, Me.dt760_280.QuoAmmSpeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property QuoAmmSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.QuoAmmSpeColumn), Me.dt760_280.QuoAmmSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Accantonamenti_Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Accantonamenti_TotColumn), Me.dt760_280.Accantonamenti_TotColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.Accantonamenti_TotColumn), value, Me.dt760_280.Accantonamenti_TotColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Accantonamenti_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Accantonamenti_TotColumn), Me.dt760_280.Accantonamenti_TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Accantonamenti_Ind() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Accantonamenti_IndColumn), Me.dt760_280.Accantonamenti_IndColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.Accantonamenti_IndColumn), value, Me.dt760_280.Accantonamenti_IndColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Accantonamenti_Ind(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.Accantonamenti_IndColumn), Me.dt760_280.Accantonamenti_IndColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property OneriDiversi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.OneriDiversiColumn), Me.dt760_280.OneriDiversiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.OneriDiversiColumn), value, Me.dt760_280.OneriDiversiColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property OneriDiversi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.OneriDiversiColumn), Me.dt760_280.OneriDiversiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property GestioneFinCalc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.GestioneFinCalcColumn), Me.dt760_280.GestioneFinCalcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.GestioneFinCalcColumn), value, Me.dt760_280.GestioneFinCalcColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property GestioneFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.GestioneFinCalcColumn), Me.dt760_280.GestioneFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property InteressiFinCalc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.InteressiFinCalcColumn), Me.dt760_280.InteressiFinCalcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.InteressiFinCalcColumn), value, Me.dt760_280.InteressiFinCalcColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property InteressiFinCalc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.InteressiFinCalcColumn), Me.dt760_280.InteressiFinCalcColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property ValBeniStr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.ValBeniStrColumn), Me.dt760_280.ValBeniStrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.ValBeniStrColumn), value, Me.dt760_280.ValBeniStrColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property ValBeniStr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.ValBeniStrColumn), Me.dt760_280.ValBeniStrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Quadratura() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.QuadraturaColumn), Me.dt760_280.QuadraturaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.QuadraturaColumn), value, Me.dt760_280.QuadraturaColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Quadratura(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.QuadraturaColumn), Me.dt760_280.QuadraturaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RedditoColumn), Me.dt760_280.RedditoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.RedditoColumn), value, Me.dt760_280.RedditoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.RedditoColumn), Me.dt760_280.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property TerFabbImpo() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.TerFabbImpoColumn), Me.dt760_280.TerFabbImpoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.TerFabbImpoColumn), value, Me.dt760_280.TerFabbImpoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property TerFabbImpo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.TerFabbImpoColumn), Me.dt760_280.TerFabbImpoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TerFabbImpo_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_280.TerFabbImpo_FlagColumn), Me.dt760_280.TerFabbImpo_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.TerFabbImpo_FlagColumn), value, Me.dt760_280.TerFabbImpo_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property PerdCreditiDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.PerdCreditiDedColumn), Me.dt760_280.PerdCreditiDedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.PerdCreditiDedColumn), value, Me.dt760_280.PerdCreditiDedColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property PerdCreditiDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.PerdCreditiDedColumn), Me.dt760_280.PerdCreditiDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdCredDed_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_280.PerdCredDed_FlagColumn), Me.dt760_280.PerdCredDed_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.PerdCredDed_FlagColumn), value, Me.dt760_280.PerdCredDed_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property AltriCompPosDaRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriCompPosDaRedColumn), Me.dt760_280.AltriCompPosDaRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.AltriCompPosDaRedColumn), value, Me.dt760_280.AltriCompPosDaRedColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property AltriCompPosDaRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriCompPosDaRedColumn), Me.dt760_280.AltriCompPosDaRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property AltriCompNegDaRed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriCompNegDaRedColumn), Me.dt760_280.AltriCompNegDaRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_280.AltriCompNegDaRedColumn), value, Me.dt760_280.AltriCompNegDaRedColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property AltriCompNegDaRed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_280.AltriCompNegDaRedColumn), Me.dt760_280.AltriCompNegDaRedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
