Option Strict Off
Option Explicit On

Partial Public Class ds760_003
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_003Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property QuoDedSpRappr() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.QuoDedSpRapprColumn), Me.dt760_003.QuoDedSpRapprColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.QuoDedSpRapprColumn), value, Me.dt760_003.QuoDedSpRapprColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuoDedSpRappr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.QuoDedSpRapprColumn), Me.dt760_003.QuoDedSpRapprColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeAlbDed75() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpeAlbDed75Column), Me.dt760_003.SpeAlbDed75Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.SpeAlbDed75Column), value, Me.dt760_003.SpeAlbDed75Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeAlbDed75(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpeAlbDed75Column), Me.dt760_003.SpeAlbDed75Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRapprDedC1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpRapprDedC1Column), Me.dt760_003.SpRapprDedC1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.SpRapprDedC1Column), value, Me.dt760_003.SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpRapprDedC1Column), Me.dt760_003.SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRapprDedC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpRapprDedC2Column), Me.dt760_003.SpRapprDedC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.SpRapprDedC2Column), value, Me.dt760_003.SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpRapprDedC2Column), Me.dt760_003.SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpRapprDedC4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpRapprDedC4Column), Me.dt760_003.SpRapprDedC4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.SpRapprDedC4Column), value, Me.dt760_003.SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.SpRapprDedC4Column), Me.dt760_003.SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ProvNoCompUnico() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.ProvNoCompUnicoColumn), Me.dt760_003.ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.ProvNoCompUnicoColumn), value, Me.dt760_003.ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.ProvNoCompUnicoColumn), Me.dt760_003.ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvPartEs_Unico() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.PlusvPartEs_UnicoColumn), Me.dt760_003.PlusvPartEs_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.PlusvPartEs_UnicoColumn), value, Me.dt760_003.PlusvPartEs_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvPartEs_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.PlusvPartEs_UnicoColumn), Me.dt760_003.PlusvPartEs_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DivEsclusi_Unico() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.DivEsclusi_UnicoColumn), Me.dt760_003.DivEsclusi_UnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.DivEsclusi_UnicoColumn), value, Me.dt760_003.DivEsclusi_UnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.DivEsclusi_UnicoColumn), Me.dt760_003.DivEsclusi_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicAgriturismo_SP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.RicAgriturismo_SPColumn), Me.dt760_003.RicAgriturismo_SPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.RicAgriturismo_SPColumn), value, Me.dt760_003.RicAgriturismo_SPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicAgriturismo_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.RicAgriturismo_SPColumn), Me.dt760_003.RicAgriturismo_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property UtiPrivUnico() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.UtiPrivUnicoColumn), Me.dt760_003.UtiPrivUnicoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.UtiPrivUnicoColumn), value, Me.dt760_003.UtiPrivUnicoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtiPrivUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.UtiPrivUnicoColumn), Me.dt760_003.UtiPrivUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsenteAltro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.ReddEsenteAltroColumn), Me.dt760_003.ReddEsenteAltroColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.ReddEsenteAltroColumn), value, Me.dt760_003.ReddEsenteAltroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsenteAltro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.ReddEsenteAltroColumn), Me.dt760_003.ReddEsenteAltroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BonusCapEsente() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BonusCapEsenteColumn), Me.dt760_003.BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.BonusCapEsenteColumn), value, Me.dt760_003.BonusCapEsenteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BonusCapEsente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.BonusCapEsenteColumn), Me.dt760_003.BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddEsenteTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.ReddEsenteTOTColumn), Me.dt760_003.ReddEsenteTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.ReddEsenteTOTColumn), value, Me.dt760_003.ReddEsenteTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddEsenteTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.ReddEsenteTOTColumn), Me.dt760_003.ReddEsenteTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiffCambiDim() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.DiffCambiDimColumn), Me.dt760_003.DiffCambiDimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.DiffCambiDimColumn), value, Me.dt760_003.DiffCambiDimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffCambiDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.DiffCambiDimColumn), Me.dt760_003.DiffCambiDimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimanOp_SP_ENC() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.RimanOp_SP_ENCColumn), Me.dt760_003.RimanOp_SP_ENCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.RimanOp_SP_ENCColumn), value, Me.dt760_003.RimanOp_SP_ENCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RimanOp_SP_ENC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.RimanOp_SP_ENCColumn), Me.dt760_003.RimanOp_SP_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RimanenzaSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.RimanenzaSC_SPColumn), Me.dt760_003.RimanenzaSC_SPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.RimanenzaSC_SPColumn), value, Me.dt760_003.RimanenzaSC_SPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RimanenzaSC_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.RimanenzaSC_SPColumn), Me.dt760_003.RimanenzaSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNegSC_SP() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.CompNegSC_SPColumn), Me.dt760_003.CompNegSC_SPColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.CompNegSC_SPColumn), value, Me.dt760_003.CompNegSC_SPColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNegSC_SP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.CompNegSC_SPColumn), Me.dt760_003.CompNegSC_SPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNegTOT() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.CompNegTOTColumn), Me.dt760_003.CompNegTOTColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.CompNegTOTColumn), value, Me.dt760_003.CompNegTOTColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNegTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_003.CompNegTOTColumn), Me.dt760_003.CompNegTOTColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGIta() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_003.NumGGItaColumn), Me.dt760_003.NumGGItaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_003.NumGGItaColumn), value, Me.dt760_003.NumGGItaColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
