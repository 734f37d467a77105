Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_005Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Overloads Property S114EccRip() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S114EccRipColumn), Me.dt760_005.S114EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S114EccRipColumn), value, Me.dt760_005.S114EccRipColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S114EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S114EccRipColumn), Me.dt760_005.S114EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S114CalcEcc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.S114CalcEccColumn), Me.dt760_005.S114CalcEccColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_005.S114CalcEccColumn), value, Me.dt760_005.S114CalcEccColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S114EcccreIRAP() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S114EcccreIRAPColumn), Me.dt760_005.S114EcccreIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S114EcccreIRAPColumn), value, Me.dt760_005.S114EcccreIRAPColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S114EcccreIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S114EcccreIRAPColumn), Me.dt760_005.S114EcccreIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S114AddBanche() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S114AddBancheColumn), Me.dt760_005.S114AddBancheColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S114AddBancheColumn), value, Me.dt760_005.S114AddBancheColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S114AddBanche(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S114AddBancheColumn), Me.dt760_005.S114AddBancheColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184DaRN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaRNColumn), Me.dt760_005.S184DaRNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184DaRNColumn), value, Me.dt760_005.S184DaRNColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184DaRN(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184DaRNColumn), Me.dt760_005.S184DaRNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184DaTN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaTNColumn), Me.dt760_005.S184DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184DaTNColumn), value, Me.dt760_005.S184DaTNColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184DaTNColumn), Me.dt760_005.S184DaTNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184DaGN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DaGNColumn), Me.dt760_005.S184DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184DaGNColumn), value, Me.dt760_005.S184DaGNColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184DaGNColumn), Me.dt760_005.S184DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184Diff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184DiffColumn), Me.dt760_005.S184DiffColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184DiffColumn), value, Me.dt760_005.S184DiffColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184DiffColumn), Me.dt760_005.S184DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184ReddEse_RF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RFColumn), Me.dt760_005.S184ReddEse_RFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184ReddEse_RFColumn), value, Me.dt760_005.S184ReddEse_RFColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184ReddEse_RF(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RFColumn), Me.dt760_005.S184ReddEse_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184ReddEse_RH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RHColumn), Me.dt760_005.S184ReddEse_RHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184ReddEse_RHColumn), value, Me.dt760_005.S184ReddEse_RHColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184ReddEse_RH(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184ReddEse_RHColumn), Me.dt760_005.S184ReddEse_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184Fruito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184FruitoColumn), Me.dt760_005.S184FruitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184FruitoColumn), value, Me.dt760_005.S184FruitoColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184Fruito(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184FruitoColumn), Me.dt760_005.S184FruitoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184TotAgev() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184TotAgevColumn), Me.dt760_005.S184TotAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184TotAgevColumn), value, Me.dt760_005.S184TotAgevColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184TotAgev(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184TotAgevColumn), Me.dt760_005.S184TotAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184Perdite() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184PerditeColumn), Me.dt760_005.S184PerditeColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184PerditeColumn), value, Me.dt760_005.S184PerditeColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184Perdite(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184PerditeColumn), Me.dt760_005.S184PerditeColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Overloads Property S184Perdite_RHOrd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184Perdite_RHOrdColumn), Me.dt760_005.S184Perdite_RHOrdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184Perdite_RHOrdColumn), value, Me.dt760_005.S184Perdite_RHOrdColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184Perdite_RHOrd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184Perdite_RHOrdColumn), Me.dt760_005.S184Perdite_RHOrdColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184TraspStrada() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_005.S184TraspStradaColumn), Me.dt760_005.S184TraspStradaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_005.S184TraspStradaColumn), value, Me.dt760_005.S184TraspStradaColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S184LimDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimDedColumn), Me.dt760_005.S184LimDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184LimDedColumn), value, Me.dt760_005.S184LimDedColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184LimDed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184LimDedColumn), Me.dt760_005.S184LimDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184TotDip() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.S184TotDipColumn), Me.dt760_005.S184TotDipColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_005.S184TotDipColumn), value, Me.dt760_005.S184TotDipColumn.ColumnName)
            End Set
        End Property
        
        Public Property S184GG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_005.S184GGColumn), Me.dt760_005.S184GGColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_005.S184GGColumn), value, Me.dt760_005.S184GGColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads Property S184LimMaxDed() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedColumn), Me.dt760_005.S184LimMaxDedColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184LimMaxDedColumn), value, Me.dt760_005.S184LimMaxDedColumn.ColumnName)
            End Set
        End Property
        
        Public Overloads ReadOnly Property S184LimMaxDed(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedColumn), Me.dt760_005.S184LimMaxDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S184LimMaxDedRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S184LimMaxDedResColumn), Me.dt760_005.S184LimMaxDedResColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_005.S184LimMaxDedResColumn), value, Me.dt760_005.S184LimMaxDedResColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
