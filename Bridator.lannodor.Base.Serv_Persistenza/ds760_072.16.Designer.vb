Option Strict Off
Option Explicit On

Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property CompensiNonCorr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.CompensiNonCorrColumn), Me.dt760_072.CompensiNonCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvalenzePatrim() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.PlusvalenzePatrimColumn), Me.dt760_072.PlusvalenzePatrimColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PlusvalenzePatrimColumn), Value, Me.dt760_072.PlusvalenzePatrimColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvalenzePatrim(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.PlusvalenzePatrimColumn), Me.dt760_072.PlusvalenzePatrimColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SopprAttive() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.SopprAttiveColumn), Me.dt760_072.SopprAttiveColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SopprAttiveColumn), Value, Me.dt760_072.SopprAttiveColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SopprAttive(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.SopprAttiveColumn), Me.dt760_072.SopprAttiveColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ContrLib() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.ContrLibColumn), Me.dt760_072.ContrLibColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ContrLibColumn), Value, Me.dt760_072.ContrLibColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ContrLib(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.ContrLibColumn), Me.dt760_072.ContrLibColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CompensiCorr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.CompensiCorrColumn), Me.dt760_072.CompensiCorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.CompensiCorrColumn), Value, Me.dt760_072.CompensiCorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CompensiCorr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.CompensiCorrColumn), Me.dt760_072.CompensiCorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotaleProspRol() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.TotaleProspRolColumn), Me.dt760_072.TotaleProspRolColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotaleProspRolColumn), Value, Me.dt760_072.TotaleProspRolColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotaleProspRol(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.TotaleProspRolColumn), Me.dt760_072.TotaleProspRolColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeNewCostDedFlag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.SpeNewCostDedFlagColumn), Me.dt760_072.SpeNewCostDedFlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SpeNewCostDedFlagColumn), Value, Me.dt760_072.SpeNewCostDedFlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property Int17062016_FlagCorr() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.Int17062016_FlagCorrColumn), Me.dt760_072.Int17062016_FlagCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Int17062016_FlagCorrColumn), Value, Me.dt760_072.Int17062016_FlagCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property Int17062016_Corr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.Int17062016_CorrColumn), Me.dt760_072.Int17062016_CorrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Int17062016_CorrColumn), Value, Me.dt760_072.Int17062016_CorrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Int17062016_Corr(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.Int17062016_CorrColumn), Me.dt760_072.Int17062016_CorrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimVal13_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.VarDimVal13_FlagColumn), Me.dt760_072.VarDimVal13_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal13_FlagColumn), Value, Me.dt760_072.VarDimVal13_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property F122_IntPassDed_Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.F122_IntPassDed_FlagColumn), Me.dt760_072.F122_IntPassDed_FlagColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.F122_IntPassDed_FlagColumn), Value, Me.dt760_072.F122_IntPassDed_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property VarDimCod81() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod81Column), Me.dt760_072.VarDimCod81Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod81Column), Value, Me.dt760_072.VarDimCod81Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal81() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal81Column), Me.dt760_072.VarDimVal81Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal81Column), Value, Me.dt760_072.VarDimVal81Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal81(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal81Column), Me.dt760_072.VarDimVal81Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod82() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod82Column), Me.dt760_072.VarDimCod82Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod82Column), Value, Me.dt760_072.VarDimCod82Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal82() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal82Column), Me.dt760_072.VarDimVal82Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal82Column), Value, Me.dt760_072.VarDimVal82Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal82(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal82Column), Me.dt760_072.VarDimVal82Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod85() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod85Column), Me.dt760_072.VarDimCod85Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod85Column), Value, Me.dt760_072.VarDimCod85Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal85() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal85Column), Me.dt760_072.VarDimVal85Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal85Column), Value, Me.dt760_072.VarDimVal85Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal85(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal85Column), Me.dt760_072.VarDimVal85Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod86() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod86Column), Me.dt760_072.VarDimCod86Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod86Column), Value, Me.dt760_072.VarDimCod86Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal86() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal86Column), Me.dt760_072.VarDimVal86Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal86Column), Value, Me.dt760_072.VarDimVal86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal86(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal86Column), Me.dt760_072.VarDimVal86Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod87() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod87Column), Me.dt760_072.VarDimCod87Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod87Column), Value, Me.dt760_072.VarDimCod87Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal87() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal87Column), Me.dt760_072.VarDimVal87Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal87Column), Value, Me.dt760_072.VarDimVal87Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal87(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal87Column), Me.dt760_072.VarDimVal87Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod88() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod88Column), Me.dt760_072.VarDimCod88Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod88Column), Value, Me.dt760_072.VarDimCod88Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal88() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal88Column), Me.dt760_072.VarDimVal88Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal88Column), Value, Me.dt760_072.VarDimVal88Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal88(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal88Column), Me.dt760_072.VarDimVal88Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
