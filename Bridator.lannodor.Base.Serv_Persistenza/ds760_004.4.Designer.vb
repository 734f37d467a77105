Option Strict Off
Option Explicit On

Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property DedAutotrasportatori() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.DedAutotrasportatoriColumn), Me.dt760_004.DedAutotrasportatoriColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.DedAutotrasportatoriColumn), value, Me.dt760_004.DedAutotrasportatoriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedAutotrasportatori(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.DedAutotrasportatoriColumn), Me.dt760_004.DedAutotrasportatoriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FabbStrumImp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.FabbStrumImp_c2Column), Me.dt760_004.FabbStrumImp_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.FabbStrumImp_c2Column), value, Me.dt760_004.FabbStrumImp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FabbStrumImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.FabbStrumImp_c2Column), Me.dt760_004.FabbStrumImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FabbStrumImp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.FabbStrumImp_c4Column), Me.dt760_004.FabbStrumImp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.FabbStrumImp_c4Column), value, Me.dt760_004.FabbStrumImp_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FabbStrumImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.FabbStrumImp_c4Column), Me.dt760_004.FabbStrumImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriFabbImp_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AltriFabbImp_c2Column), Me.dt760_004.AltriFabbImp_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.AltriFabbImp_c2Column), value, Me.dt760_004.AltriFabbImp_c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriFabbImp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AltriFabbImp_c2Column), Me.dt760_004.AltriFabbImp_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltriFabbImp_c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AltriFabbImp_c4Column), Me.dt760_004.AltriFabbImp_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.AltriFabbImp_c4Column), value, Me.dt760_004.AltriFabbImp_c4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltriFabbImp_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.AltriFabbImp_c4Column), Me.dt760_004.AltriFabbImp_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ReddSocioIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddSocioIresColumn), Me.dt760_004.ReddSocioIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.ReddSocioIresColumn), value, Me.dt760_004.ReddSocioIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ReddSocioIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.ReddSocioIresColumn), Me.dt760_004.ReddSocioIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PerdSocioIres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerdSocioIresColumn), Me.dt760_004.PerdSocioIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.PerdSocioIresColumn), value, Me.dt760_004.PerdSocioIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerdSocioIres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.PerdSocioIresColumn), Me.dt760_004.PerdSocioIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PossessoDoc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.PossessoDocColumn), Me.dt760_004.PossessoDocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.PossessoDocColumn), value, Me.dt760_004.PossessoDocColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoContrattoA() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.TipoContrattoAColumn), Me.dt760_004.TipoContrattoAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.TipoContrattoAColumn), value, Me.dt760_004.TipoContrattoAColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoContrattoB() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.TipoContrattoBColumn), Me.dt760_004.TipoContrattoBColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.TipoContrattoBColumn), value, Me.dt760_004.TipoContrattoBColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoContrattoC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_004.TipoContrattoCColumn), Me.dt760_004.TipoContrattoCColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_004.TipoContrattoCColumn), value, Me.dt760_004.TipoContrattoCColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompPositivi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.CompPositiviColumn), Me.dt760_004.CompPositiviColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.CompPositiviColumn), value, Me.dt760_004.CompPositiviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompPositivi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.CompPositiviColumn), Me.dt760_004.CompPositiviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompNegativi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.CompNegativiColumn), Me.dt760_004.CompNegativiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.CompNegativiColumn), value, Me.dt760_004.CompNegativiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompNegativi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.CompNegativiColumn), Me.dt760_004.CompNegativiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagDedArt95c4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.FlagDedArt95c4Column), Me.dt760_004.FlagDedArt95c4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_004.FlagDedArt95c4Column), value, Me.dt760_004.FlagDedArt95c4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagDedArt66c5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.FlagDedArt66c5Column), Me.dt760_004.FlagDedArt66c5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_004.FlagDedArt66c5Column), value, Me.dt760_004.FlagDedArt66c5Column.ColumnName)
            End Set
        End Property
        
        Public Property NumModImpFam() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.NumModImpFamColumn), Me.dt760_004.NumModImpFamColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_004.NumModImpFamColumn), value, Me.dt760_004.NumModImpFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property IvaDovPar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.IvaDovParColumn), Me.dt760_004.IvaDovParColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.IvaDovParColumn), value, Me.dt760_004.IvaDovParColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IvaDovPar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.IvaDovParColumn), Me.dt760_004.IvaDovParColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G35c5Man() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.G35c5ManColumn), Me.dt760_004.G35c5ManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.G35c5ManColumn), value, Me.dt760_004.G35c5ManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G35c5Man(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.G35c5ManColumn), Me.dt760_004.G35c5ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G35c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.G35c5Column), Me.dt760_004.G35c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.G35c5Column), value, Me.dt760_004.G35c5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G35c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.G35c5Column), Me.dt760_004.G35c5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CodImpSost() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_004.CodImpSostColumn), Me.dt760_004.CodImpSostColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_004.CodImpSostColumn), value, Me.dt760_004.CodImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public Property S2c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.S2c1Column), Me.dt760_004.S2c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.S2c1Column), value, Me.dt760_004.S2c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S2c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.S2c1Column), Me.dt760_004.S2c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S2c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.S2c2Column), Me.dt760_004.S2c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_004.S2c2Column), value, Me.dt760_004.S2c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S2c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_004.S2c2Column), Me.dt760_004.S2c2Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
