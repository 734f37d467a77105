Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_008Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Q_TotDettB14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB14Column), Me.dtBIL_008.Q_TotDettB14Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Q_TotDettB14Column), value, Me.dtBIL_008.Q_TotDettB14Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Q_TotDettB14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.Q_TotDettB14Column), Me.dtBIL_008.Q_TotDettB14Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BloccaN54() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.BloccaN54Column), Me.dtBIL_008.BloccaN54Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.BloccaN54Column), value, Me.dtBIL_008.BloccaN54Column.ColumnName)
            End Set
        End Property
        
        Public Property BloccaN55() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.BloccaN55Column), Me.dtBIL_008.BloccaN55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.BloccaN55Column), value, Me.dtBIL_008.BloccaN55Column.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.Sys_NumArcColumn), Me.dtBIL_008.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Sys_NumArcColumn), value, Me.dtBIL_008.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtBIL_008.Sys_IdentityColumn), Me.dtBIL_008.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Sys_IdentityColumn), value, Me.dtBIL_008.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtBIL_008.Sys_NumDicColumn), Me.dtBIL_008.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.Sys_NumDicColumn), value, Me.dtBIL_008.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property IncDebCredTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IncDebCredTribColumn), Me.dtBIL_008.IncDebCredTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IncDebCredTribColumn), value, Me.dtBIL_008.IncDebCredTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property AccIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AccIresColumn), Me.dtBIL_008.AccIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.AccIresColumn), value, Me.dtBIL_008.AccIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AccIresColumn), Me.dtBIL_008.AccIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccPregIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.EccPregIresColumn), Me.dtBIL_008.EccPregIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.EccPregIresColumn), value, Me.dtBIL_008.EccPregIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccPregIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.EccPregIresColumn), Me.dtBIL_008.EccPregIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RitenuteIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.RitenuteIresColumn), Me.dtBIL_008.RitenuteIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.RitenuteIresColumn), value, Me.dtBIL_008.RitenuteIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RitenuteIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.RitenuteIresColumn), Me.dtBIL_008.RitenuteIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCredImpIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AltriCredImpIresColumn), Me.dtBIL_008.AltriCredImpIresColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.AltriCredImpIresColumn), value, Me.dtBIL_008.AltriCredImpIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCredImpIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AltriCredImpIresColumn), Me.dtBIL_008.AltriCredImpIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AccIrapColumn), Me.dtBIL_008.AccIrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.AccIrapColumn), value, Me.dtBIL_008.AccIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AccIrapColumn), Me.dtBIL_008.AccIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccPregIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.EccPregIrapColumn), Me.dtBIL_008.EccPregIrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.EccPregIrapColumn), value, Me.dtBIL_008.EccPregIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccPregIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.EccPregIrapColumn), Me.dtBIL_008.EccPregIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriCredImpIrap() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AltriCredImpIrapColumn), Me.dtBIL_008.AltriCredImpIrapColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.AltriCredImpIrapColumn), value, Me.dtBIL_008.AltriCredImpIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriCredImpIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AltriCredImpIrapColumn), Me.dtBIL_008.AltriCredImpIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IresCorrente() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.IresCorrenteColumn), Me.dtBIL_008.IresCorrenteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IresCorrenteColumn), value, Me.dtBIL_008.IresCorrenteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IresCorrente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.IresCorrenteColumn), Me.dtBIL_008.IresCorrenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IrapCorrente() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.IrapCorrenteColumn), Me.dtBIL_008.IrapCorrenteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.IrapCorrenteColumn), value, Me.dtBIL_008.IrapCorrenteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IrapCorrente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.IrapCorrenteColumn), Me.dtBIL_008.IrapCorrenteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSost() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpSostColumn), Me.dtBIL_008.ImpSostColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.ImpSostColumn), value, Me.dtBIL_008.ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSost(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.ImpSostColumn), Me.dtBIL_008.ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCanoniLeasing() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotCanoniLeasingColumn), Me.dtBIL_008.TotCanoniLeasingColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.TotCanoniLeasingColumn), value, Me.dtBIL_008.TotCanoniLeasingColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCanoniLeasing(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.TotCanoniLeasingColumn), Me.dtBIL_008.TotCanoniLeasingColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EditCampiTribComp() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.EditCampiTribCompColumn), Me.dtBIL_008.EditCampiTribCompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.EditCampiTribCompColumn), value, Me.dtBIL_008.EditCampiTribCompColumn.ColumnName)
            End Set
        End Property
        
        Public Property EditCampiImpDiff() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.EditCampiImpDiffColumn), Me.dtBIL_008.EditCampiImpDiffColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_008.EditCampiImpDiffColumn), value, Me.dtBIL_008.EditCampiImpDiffColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
