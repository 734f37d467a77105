Option Strict Off
Option Explicit On

Partial Public Class ds760_004
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_004Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property ImpPerdNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ImpPerdNoCompColumn), Me.dt760_004.ImpPerdNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeAnno() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeAnnoColumn), Me.dt760_004.PerditeAnnoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.PerditeAnnoColumn), Value, Me.dt760_004.PerditeAnnoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeAnno(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeAnnoColumn), Me.dt760_004.PerditeAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditePrec() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditePrecColumn), Me.dt760_004.PerditePrecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.PerditePrecColumn), Value, Me.dt760_004.PerditePrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditePrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditePrecColumn), Me.dt760_004.PerditePrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeComp_c1Column), Me.dt760_004.PerditeComp_c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.PerditeComp_c1Column), Value, Me.dt760_004.PerditeComp_c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeComp_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeComp_c1Column), Me.dt760_004.PerditeComp_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeComp_c2Column), Me.dt760_004.PerditeComp_c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.PerditeComp_c2Column), Value, Me.dt760_004.PerditeComp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeComp_c2Column), Me.dt760_004.PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerditeComp_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeComp_c3Column), Me.dt760_004.PerditeComp_c3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.PerditeComp_c3Column), Value, Me.dt760_004.PerditeComp_c3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerditeComp_c3Column), Me.dt760_004.PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Reddito_ENC_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.Reddito_ENC_PFColumn), Me.dt760_004.Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.Reddito_ENC_PFColumn), Value, Me.dt760_004.Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.Reddito_ENC_PFColumn), Me.dt760_004.Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RitNonUtil() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.RitNonUtilColumn), Me.dt760_004.RitNonUtilColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.RitNonUtilColumn), Value, Me.dt760_004.RitNonUtilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RitNonUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.RitNonUtilColumn), Me.dt760_004.RitNonUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RitNonUtil_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.RitNonUtil_FlagColumn), Me.dt760_004.RitNonUtil_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.RitNonUtil_FlagColumn), Value, Me.dt760_004.RitNonUtil_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property RendACE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.RendACEColumn), Me.dt760_004.RendACEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.RendACEColumn), Value, Me.dt760_004.RendACEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RendACE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.RendACEColumn), Me.dt760_004.RendACEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreFondC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_CreFondC2Column), Me.dt760_004.AV_CreFondC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.AV_CreFondC2Column), Value, Me.dt760_004.AV_CreFondC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreFondC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_CreFondC2Column), Me.dt760_004.AV_CreFondC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreEsteroC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_CreEsteroC2Column), Me.dt760_004.AV_CreEsteroC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.AV_CreEsteroC2Column), Value, Me.dt760_004.AV_CreEsteroC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreEsteroC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_CreEsteroC2Column), Me.dt760_004.AV_CreEsteroC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_CreAltriC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_CreAltriC2Column), Me.dt760_004.AV_CreAltriC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.AV_CreAltriC2Column), Value, Me.dt760_004.AV_CreAltriC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_CreAltriC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_CreAltriC2Column), Me.dt760_004.AV_CreAltriC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_RitC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_RitC2Column), Me.dt760_004.AV_RitC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.AV_RitC2Column), Value, Me.dt760_004.AV_RitC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_RitC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_RitC2Column), Me.dt760_004.AV_RitC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_EccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_EccTrasC2Column), Me.dt760_004.AV_EccTrasC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.AV_EccTrasC2Column), Value, Me.dt760_004.AV_EccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_EccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_EccTrasC2Column), Me.dt760_004.AV_EccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AV_AccTrasC2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_AccTrasC2Column), Me.dt760_004.AV_AccTrasC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.AV_AccTrasC2Column), Value, Me.dt760_004.AV_AccTrasC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_AccTrasC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AV_AccTrasC2Column), Me.dt760_004.AV_AccTrasC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Situazione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.SituazioneColumn), Me.dt760_004.SituazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.SituazioneColumn), Value, Me.dt760_004.SituazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property ReddPart_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c1_IresColumn), Me.dt760_004.ReddPart_c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.ReddPart_c1_IresColumn), Value, Me.dt760_004.ReddPart_c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c1_IresColumn), Me.dt760_004.ReddPart_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddPart_c2_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c2_IresColumn), Me.dt760_004.ReddPart_c2_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.ReddPart_c2_IresColumn), Value, Me.dt760_004.ReddPart_c2_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddPart_c2_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddPart_c2_IresColumn), Me.dt760_004.ReddPart_c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdPart_c1_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerdPart_c1_IresColumn), Me.dt760_004.PerdPart_c1_IresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_004.PerdPart_c1_IresColumn), Value, Me.dt760_004.PerdPart_c1_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdPart_c1_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerdPart_c1_IresColumn), Me.dt760_004.PerdPart_c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
