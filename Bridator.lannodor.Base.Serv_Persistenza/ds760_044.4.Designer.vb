Partial Public Class ds760_044
  Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
  
  Partial Public Class _760_044Row
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
    
    Public ReadOnly Property SpeAlbDed(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpeAlbDedColumn), Me.dt760_044.SpeAlbDedColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property SpBeniUsoProm As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpBeniUsoPromColumn), Me.dt760_044.SpBeniUsoPromColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.SpBeniUsoPromColumn), value, Me.dt760_044.SpBeniUsoPromColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property SpBeniUsoProm(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpBeniUsoPromColumn), Me.dt760_044.SpBeniUsoPromColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property AltreSpDedRicavi As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.AltreSpDedRicaviColumn), Me.dt760_044.AltreSpDedRicaviColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.AltreSpDedRicaviColumn), value, Me.dt760_044.AltreSpDedRicaviColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property AltreSpDedRicavi(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.AltreSpDedRicaviColumn), Me.dt760_044.AltreSpDedRicaviColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property SpManutComp As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpManutCompColumn), Me.dt760_044.SpManutCompColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.SpManutCompColumn), value, Me.dt760_044.SpManutCompColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property SpManutComp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpManutCompColumn), Me.dt760_044.SpManutCompColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property SpManutDedEs As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpManutDedEsColumn), Me.dt760_044.SpManutDedEsColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.SpManutDedEsColumn), value, Me.dt760_044.SpManutDedEsColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property SpManutDedEs(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpManutDedEsColumn), Me.dt760_044.SpManutDedEsColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property NumGGComAut As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_044.NumGGComAutColumn), Me.dt760_044.NumGGComAutColumn.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.NumGGComAutColumn), value, Me.dt760_044.NumGGComAutColumn.ColumnName)
      End Set
    End Property
    
    Public Property FlagDedArt66c5 As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_044.FlagDedArt66c5Column), Me.dt760_044.FlagDedArt66c5Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.FlagDedArt66c5Column), value, Me.dt760_044.FlagDedArt66c5Column.ColumnName)
      End Set
    End Property
    
    Public Property DedForfAut As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.DedForfAutColumn), Me.dt760_044.DedForfAutColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.DedForfAutColumn), value, Me.dt760_044.DedForfAutColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property DedForfAut(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.DedForfAutColumn), Me.dt760_044.DedForfAutColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property NumGGItaAut As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_044.NumGGItaAutColumn), Me.dt760_044.NumGGItaAutColumn.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.NumGGItaAutColumn), value, Me.dt760_044.NumGGItaAutColumn.ColumnName)
      End Set
    End Property
    
    Public Property FlagDedRegione As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_044.FlagDedRegioneColumn), Me.dt760_044.FlagDedRegioneColumn.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.FlagDedRegioneColumn), value, Me.dt760_044.FlagDedRegioneColumn.ColumnName)
      End Set
    End Property
    
    Public Property DedAutoRegione As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.DedAutoRegioneColumn), Me.dt760_044.DedAutoRegioneColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.DedAutoRegioneColumn), value, Me.dt760_044.DedAutoRegioneColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property DedAutoRegione(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.DedAutoRegioneColumn), Me.dt760_044.DedAutoRegioneColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property NumAutoMoto As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_044.NumAutoMotoColumn), Me.dt760_044.NumAutoMotoColumn.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.NumAutoMotoColumn), value, Me.dt760_044.NumAutoMotoColumn.ColumnName)
      End Set
    End Property
    
    Public Property DedAutoMoto As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_044.DedAutoMotoColumn), Me.dt760_044.DedAutoMotoColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.DedAutoMotoColumn), value, Me.dt760_044.DedAutoMotoColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property DedAutoMoto(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_044.DedAutoMotoColumn), Me.dt760_044.DedAutoMotoColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property FlagUlterioreDed As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_044.FlagUlterioreDedColumn), Me.dt760_044.FlagUlterioreDedColumn.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.FlagUlterioreDedColumn), value, Me.dt760_044.FlagUlterioreDedColumn.ColumnName)
      End Set
    End Property
    
    Public Property UlterioreDed As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.UlterioreDedColumn), Me.dt760_044.UlterioreDedColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.UlterioreDedColumn), value, Me.dt760_044.UlterioreDedColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property UlterioreDed(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.UlterioreDedColumn), Me.dt760_044.UlterioreDedColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property AltriCompNegDivSucc As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.AltriCompNegDivSuccColumn), Me.dt760_044.AltriCompNegDivSuccColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.AltriCompNegDivSuccColumn), value, Me.dt760_044.AltriCompNegDivSuccColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property AltriCompNegDivSucc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.AltriCompNegDivSuccColumn), Me.dt760_044.AltriCompNegDivSuccColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property SpPubblicita As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpPubblicitaColumn), Me.dt760_044.SpPubblicitaColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.SpPubblicitaColumn), value, Me.dt760_044.SpPubblicitaColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property SpPubblicita(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.SpPubblicitaColumn), Me.dt760_044.SpPubblicitaColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property DeduzioneCarburanti As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.DeduzioneCarburantiColumn), Me.dt760_044.DeduzioneCarburantiColumn.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.DeduzioneCarburantiColumn), value, Me.dt760_044.DeduzioneCarburantiColumn.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property DeduzioneCarburanti(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.DeduzioneCarburantiColumn), Me.dt760_044.DeduzioneCarburantiColumn.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property VarDimCod02 As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod02Column), Me.dt760_044.VarDimCod02Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.VarDimCod02Column), value, Me.dt760_044.VarDimCod02Column.ColumnName)
      End Set
    End Property
    
    Public Property VarDimVal02 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal02Column), Me.dt760_044.VarDimVal02Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.VarDimVal02Column), value, Me.dt760_044.VarDimVal02Column.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property VarDimVal02(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal02Column), Me.dt760_044.VarDimVal02Column.ColumnName, bolNegative)
      End Get
    End Property
    
    Public Property VarDimCod03 As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_044.VarDimCod03Column), Me.dt760_044.VarDimCod03Column.ColumnName)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.VarDimCod03Column), value, Me.dt760_044.VarDimCod03Column.ColumnName)
      End Set
    End Property
    
    Public Property VarDimVal03 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal03Column), Me.dt760_044.VarDimVal03Column.ColumnName, False)
      End Get
      Set
        Me.SetField(Me(Me.dt760_044.VarDimVal03Column), value, Me.dt760_044.VarDimVal03Column.ColumnName)
      End Set
    End Property
    
    Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_044.VarDimVal03Column), Me.dt760_044.VarDimVal03Column.ColumnName, bolNegative)
      End Get
    End Property
    
  End Class
  
End Class
