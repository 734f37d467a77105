Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarAumVal15() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarAumVal15Column), Me.dt760_004.VarAumVal15Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarAumVal15Column), Value, Me.dt760_004.VarAumVal15Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarAumVal15Column), Me.dt760_004.VarAumVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod99() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarAumCod99Column), Me.dt760_004.VarAumCod99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarAumCod99Column), Value, Me.dt760_004.VarAumCod99Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimCod21() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarDimCod21Column), Me.dt760_004.VarDimCod21Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimCod21Column), Value, Me.dt760_004.VarDimCod21Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal21() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal21Column), Me.dt760_004.VarDimVal21Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimVal21Column), Value, Me.dt760_004.VarDimVal21Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal21Column), Me.dt760_004.VarDimVal21Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod24() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarDimCod24Column), Me.dt760_004.VarDimCod24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimCod24Column), Value, Me.dt760_004.VarDimCod24Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal24() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal24Column), Me.dt760_004.VarDimVal24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimVal24Column), Value, Me.dt760_004.VarDimVal24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal24Column), Me.dt760_004.VarDimVal24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod25() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarDimCod25Column), Me.dt760_004.VarDimCod25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimCod25Column), Value, Me.dt760_004.VarDimCod25Column.ColumnName)
            End Set
        End Property
        
        Public Property AV_ImpEstereC2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AV_ImpEstereC2Column), Me.dt760_004.AV_ImpEstereC2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.AV_ImpEstereC2Column), Value, Me.dt760_004.AV_ImpEstereC2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AV_ImpEstereC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AV_ImpEstereC2Column), Me.dt760_004.AV_ImpEstereC2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpPiuEsDed() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AltreSpPiuEsDedColumn), Me.dt760_004.AltreSpPiuEsDedColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.AltreSpPiuEsDedColumn), Value, Me.dt760_004.AltreSpPiuEsDedColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpPiuEsDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AltreSpPiuEsDedColumn), Me.dt760_004.AltreSpPiuEsDedColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AltreSpDedRicavi() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AltreSpDedRicaviColumn), Me.dt760_004.AltreSpDedRicaviColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.AltreSpDedRicaviColumn), Value, Me.dt760_004.AltreSpDedRicaviColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreSpDedRicavi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.AltreSpDedRicaviColumn), Me.dt760_004.AltreSpDedRicaviColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod27() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarDimCod27Column), Me.dt760_004.VarDimCod27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimCod27Column), Value, Me.dt760_004.VarDimCod27Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal27() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal27Column), Me.dt760_004.VarDimVal27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimVal27Column), Value, Me.dt760_004.VarDimVal27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal27Column), Me.dt760_004.VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumCod17() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarAumCod17Column), Me.dt760_004.VarAumCod17Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarAumCod17Column), Value, Me.dt760_004.VarAumCod17Column.ColumnName)
            End Set
        End Property
        
        Public Property VarAumVal17() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarAumVal17Column), Me.dt760_004.VarAumVal17Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarAumVal17Column), Value, Me.dt760_004.VarAumVal17Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarAumVal17Column), Me.dt760_004.VarAumVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod28() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarDimCod28Column), Me.dt760_004.VarDimCod28Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimCod28Column), Value, Me.dt760_004.VarDimCod28Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal28() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal28Column), Me.dt760_004.VarDimVal28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimVal28Column), Value, Me.dt760_004.VarDimVal28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal28Column), Me.dt760_004.VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.VarDimCod29Column), Me.dt760_004.VarDimCod29Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimCod29Column), Value, Me.dt760_004.VarDimCod29Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal29Column), Me.dt760_004.VarDimVal29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.VarDimVal29Column), Value, Me.dt760_004.VarDimVal29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.VarDimVal29Column), Me.dt760_004.VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DeduzioneCarburanti() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.DeduzioneCarburantiColumn), Me.dt760_004.DeduzioneCarburantiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.DeduzioneCarburantiColumn), Value, Me.dt760_004.DeduzioneCarburantiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DeduzioneCarburanti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_004.DeduzioneCarburantiColumn), Me.dt760_004.DeduzioneCarburantiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Art167() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_004.G41_Art167Column), Me.dt760_004.G41_Art167Column.ColumnName)
            End Get
            Set
                If (Not "0|1|2".Contains(Value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna G41_Art167 della tabella 760_004", Value.ToString), MsgBoxStyle.OkOnly, Nothing)
                Else
                    Me.SetField(Me.Item(Me.dt760_004.G41_Art167Column), Value, Me.dt760_004.G41_Art167Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property G41_NumProgr() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_004.G41_NumProgrColumn), Me.dt760_004.G41_NumProgrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.G41_NumProgrColumn), Value, Me.dt760_004.G41_NumProgrColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodIdEst() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.G41_CodIdEstColumn), Me.dt760_004.G41_CodIdEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.G41_CodIdEstColumn), Value, Me.dt760_004.G41_CodIdEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodEst() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_004.G41_CodEstColumn), Me.dt760_004.G41_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_004.G41_CodEstColumn), Value, Me.dt760_004.G41_CodEstColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
