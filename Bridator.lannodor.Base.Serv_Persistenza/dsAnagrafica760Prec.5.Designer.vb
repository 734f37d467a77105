Partial Public Class dsAnagrafica760Prec
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CodComResInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CodComResInc3Column), Me.dt760_001.CodComResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CodComResInc3Column), value, Me.dt760_001.CodComResInc3Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.ComResInc3Column), Me.dt760_001.ComResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.ComResInc3Column), value, Me.dt760_001.ComResInc3Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.ProResInc3Column), Me.dt760_001.ProResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.ProResInc3Column), value, Me.dt760_001.ProResInc3Column.ColumnName)
            End Set
        End Property

        Public Property IndResInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.IndResInc3Column), Me.dt760_001.IndResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.IndResInc3Column), value, Me.dt760_001.IndResInc3Column.ColumnName)
            End Set
        End Property

        Public Property CapResInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CapResInc3Column), Me.dt760_001.CapResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CapResInc3Column), value, Me.dt760_001.CapResInc3Column.ColumnName)
            End Set
        End Property

        Public Property PrefInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.PrefInc3Column), Me.dt760_001.PrefInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.PrefInc3Column), value, Me.dt760_001.PrefInc3Column.ColumnName)
            End Set
        End Property

        Public Property TelInc3() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.TelInc3Column), Me.dt760_001.TelInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.TelInc3Column), value, Me.dt760_001.TelInc3Column.ColumnName)
            End Set
        End Property

        Public Property CodAnaInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CodAnaInc4Column), Me.dt760_001.CodAnaInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CodAnaInc4Column), value, Me.dt760_001.CodAnaInc4Column.ColumnName)
            End Set
        End Property

        Public Property DatVarCarInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.DatVarCarInc4Column), Me.dt760_001.DatVarCarInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.DatVarCarInc4Column), value, Me.dt760_001.DatVarCarInc4Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.OraVarCarInc4Column), Me.dt760_001.OraVarCarInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.OraVarCarInc4Column), value, Me.dt760_001.OraVarCarInc4Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.DatVarAnaInc4Column), Me.dt760_001.DatVarAnaInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.DatVarAnaInc4Column), value, Me.dt760_001.DatVarAnaInc4Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.OraVarAnaInc4Column), Me.dt760_001.OraVarAnaInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.OraVarAnaInc4Column), value, Me.dt760_001.OraVarAnaInc4Column.ColumnName)
            End Set
        End Property

        Public Property CodFisInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CodFisInc4Column), Me.dt760_001.CodFisInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CodFisInc4Column), value, Me.dt760_001.CodFisInc4Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CognomeInc4Column), Me.dt760_001.CognomeInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CognomeInc4Column), value, Me.dt760_001.CognomeInc4Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.NomeInc4Column), Me.dt760_001.NomeInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.NomeInc4Column), value, Me.dt760_001.NomeInc4Column.ColumnName)
            End Set
        End Property

        Public Property SessoInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.SessoInc4Column), Me.dt760_001.SessoInc4Column.ColumnName)
            End Get
            Set
                If value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc4 della tabella 760_001", value.ToString()))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_001.SessoInc4Column), value, Me.dt760_001.SessoInc4Column.ColumnName)
            End Set
        End Property

        Public Property DatNasInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.DatNasInc4Column), Me.dt760_001.DatNasInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.DatNasInc4Column), value, Me.dt760_001.DatNasInc4Column.ColumnName)
            End Set
        End Property

        Public Property CodComNasInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CodComNasInc4Column), Me.dt760_001.CodComNasInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CodComNasInc4Column), value, Me.dt760_001.CodComNasInc4Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.ComNasInc4Column), Me.dt760_001.ComNasInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.ComNasInc4Column), value, Me.dt760_001.ComNasInc4Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.ProNasInc4Column), Me.dt760_001.ProNasInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.ProNasInc4Column), value, Me.dt760_001.ProNasInc4Column.ColumnName)
            End Set
        End Property

        Public Property TipoSoggInc4() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_001.TipoSoggInc4Column), Me.dt760_001.TipoSoggInc4Column.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc4 della tabella 760_001", value.ToString()))
                    Exit Property
                End If
                Me.SetField(Me.Item(Me.dt760_001.TipoSoggInc4Column), value, Me.dt760_001.TipoSoggInc4Column.ColumnName)
            End Set
        End Property

        Public Property CodComResInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CodComResInc4Column), Me.dt760_001.CodComResInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CodComResInc4Column), value, Me.dt760_001.CodComResInc4Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.ComResInc4Column), Me.dt760_001.ComResInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.ComResInc4Column), value, Me.dt760_001.ComResInc4Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.ProResInc4Column), Me.dt760_001.ProResInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.ProResInc4Column), value, Me.dt760_001.ProResInc4Column.ColumnName)
            End Set
        End Property

        Public Property IndResInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.IndResInc4Column), Me.dt760_001.IndResInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.IndResInc4Column), value, Me.dt760_001.IndResInc4Column.ColumnName)
            End Set
        End Property

        Public Property CapResInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.CapResInc4Column), Me.dt760_001.CapResInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.CapResInc4Column), value, Me.dt760_001.CapResInc4Column.ColumnName)
            End Set
        End Property

        Public Property PrefInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.PrefInc4Column), Me.dt760_001.PrefInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.PrefInc4Column), value, Me.dt760_001.PrefInc4Column.ColumnName)
            End Set
        End Property

        Public Property TelInc4() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_001.TelInc4Column), Me.dt760_001.TelInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_001.TelInc4Column), value, Me.dt760_001.TelInc4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
