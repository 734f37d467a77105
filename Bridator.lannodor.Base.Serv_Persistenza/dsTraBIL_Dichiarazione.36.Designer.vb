Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_301Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property SubIns() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.SubInsColumn), Me.dtBIL_301.SubInsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.SubInsColumn), value, Me.dtBIL_301.SubInsColumn.ColumnName)
            End Set
        End Property
        
        Public Property Denom1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Denom1Column), Me.dtBIL_301.Denom1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.Denom1Column), value, Me.dtBIL_301.Denom1Column.ColumnName)
            End Set
        End Property
        
        Public Property Filler01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.Filler01Column), Me.dtBIL_301.Filler01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.Filler01Column), value, Me.dtBIL_301.Filler01Column.ColumnName)
            End Set
        End Property
        
        Public Property ReddIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.ReddIrapColumn), Me.dtBIL_301.ReddIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ReddIrapColumn), value, Me.dtBIL_301.ReddIrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoDich() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.TipoDichColumn), Me.dtBIL_301.TipoDichColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TipoDichColumn), value, Me.dtBIL_301.TipoDichColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.TipoDichIrapColumn), Me.dtBIL_301.TipoDichIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TipoDichIrapColumn), value, Me.dtBIL_301.TipoDichIrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.TipoDichCNMColumn), Me.dtBIL_301.TipoDichCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TipoDichCNMColumn), value, Me.dtBIL_301.TipoDichCNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoDichSemp770() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.TipoDichSemp770Column), Me.dtBIL_301.TipoDichSemp770Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.TipoDichSemp770Column), value, Me.dtBIL_301.TipoDichSemp770Column.ColumnName)
            End Set
        End Property
        
        Public Property CorrIntParz770() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CorrIntParz770Column), Me.dtBIL_301.CorrIntParz770Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CorrIntParz770Column), value, Me.dtBIL_301.CorrIntParz770Column.ColumnName)
            End Set
        End Property
        
        Public Property ImpDal() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ImpDalColumn), Me.dtBIL_301.ImpDalColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ImpDalColumn), value, Me.dtBIL_301.ImpDalColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpAl() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ImpAlColumn), Me.dtBIL_301.ImpAlColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ImpAlColumn), value, Me.dtBIL_301.ImpAlColumn.ColumnName)
            End Set
        End Property
        
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.SimulazioneColumn), Me.dtBIL_301.SimulazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.SimulazioneColumn), value, Me.dtBIL_301.SimulazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property PrgTipoDichCNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.PrgTipoDichCNMColumn), Me.dtBIL_301.PrgTipoDichCNMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PrgTipoDichCNMColumn), value, Me.dtBIL_301.PrgTipoDichCNMColumn.ColumnName)
            End Set
        End Property
        
        Public Property PrgTipoDichIrap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.PrgTipoDichIrapColumn), Me.dtBIL_301.PrgTipoDichIrapColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PrgTipoDichIrapColumn), value, Me.dtBIL_301.PrgTipoDichIrapColumn.ColumnName)
            End Set
        End Property
        
        Public Property PrgTipoDichRed() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_301.PrgTipoDichRedColumn), Me.dtBIL_301.PrgTipoDichRedColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PrgTipoDichRedColumn), value, Me.dtBIL_301.PrgTipoDichRedColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.DatVarOmnColumn), Me.dtBIL_301.DatVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.DatVarOmnColumn), value, Me.dtBIL_301.DatVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarOmn() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.OraVarOmnColumn), Me.dtBIL_301.OraVarOmnColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.OraVarOmnColumn), value, Me.dtBIL_301.OraVarOmnColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodAnagColumn), Me.dtBIL_301.CodAnagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodAnagColumn), value, Me.dtBIL_301.CodAnagColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoGestAnag() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NoGestAnagColumn), Me.dtBIL_301.NoGestAnagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NoGestAnagColumn), value, Me.dtBIL_301.NoGestAnagColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodComLegColumn), Me.dtBIL_301.CodComLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodComLegColumn), value, Me.dtBIL_301.CodComLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ComLegColumn), Me.dtBIL_301.ComLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ComLegColumn), value, Me.dtBIL_301.ComLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.ProLegColumn), Me.dtBIL_301.ProLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.ProLegColumn), value, Me.dtBIL_301.ProLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.IndLegColumn), Me.dtBIL_301.IndLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.IndLegColumn), value, Me.dtBIL_301.IndLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property CapLeg() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CapLegColumn), Me.dtBIL_301.CapLegColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CapLegColumn), value, Me.dtBIL_301.CapLegColumn.ColumnName)
            End Set
        End Property
        
        Public Property PreTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.PreTelColumn), Me.dtBIL_301.PreTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.PreTelColumn), value, Me.dtBIL_301.PreTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumTel() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.NumTelColumn), Me.dtBIL_301.NumTelColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.NumTelColumn), value, Me.dtBIL_301.NumTelColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodPro1() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_301.CodPro1Column), Me.dtBIL_301.CodPro1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_301.CodPro1Column), value, Me.dtBIL_301.CodPro1Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
