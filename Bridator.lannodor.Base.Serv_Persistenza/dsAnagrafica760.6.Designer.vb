Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property ComResInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComResInc2Column), dt760_001.ComResInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.ComResInc2Column), value, dt760_001.ComResInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property ProResInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProResInc2Column), dt760_001.ProResInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.ProResInc2Column), value, dt760_001.ProResInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.IndResInc2Column), dt760_001.IndResInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.IndResInc2Column), value, dt760_001.IndResInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CapResInc2Column), dt760_001.CapResInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CapResInc2Column), value, dt760_001.CapResInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoInc2() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TelefonoInc2Column), dt760_001.TelefonoInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.TelefonoInc2Column), value, dt760_001.TelefonoInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodAnaInc3Column), dt760_001.CodAnaInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodAnaInc3Column), value, dt760_001.CodAnaInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarCarInc3Column), dt760_001.DatVarCarInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.DatVarCarInc3Column), value, dt760_001.DatVarCarInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCarInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarCarInc3Column), dt760_001.OraVarCarInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.OraVarCarInc3Column), value, dt760_001.OraVarCarInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarAnaInc3Column), dt760_001.DatVarAnaInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.DatVarAnaInc3Column), value, dt760_001.DatVarAnaInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAnaInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarAnaInc3Column), dt760_001.OraVarAnaInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.OraVarAnaInc3Column), value, dt760_001.OraVarAnaInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisInc3Column), dt760_001.CodFisInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodFisInc3Column), value, dt760_001.CodFisInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeInc3Column), dt760_001.CognomeInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CognomeInc3Column), value, dt760_001.CognomeInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeInc3Column), dt760_001.NomeInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.NomeInc3Column), value, dt760_001.NomeInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property SessoInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.SessoInc3Column), dt760_001.SessoInc3Column.ColumnName)
            End Get
            Set
                If value IsNot Nothing AndAlso (Not (" |M|F".Split("|"c).Contains(value.ToString()))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc3 della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(dt760_001.SessoInc3Column), value, dt760_001.SessoInc3Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DatNasInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatNasInc3Column), dt760_001.DatNasInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.DatNasInc3Column), value, dt760_001.DatNasInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComNasInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodComNasInc3Column), dt760_001.CodComNasInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodComNasInc3Column), value, dt760_001.CodComNasInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property ComNasInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComNasInc3Column), dt760_001.ComNasInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.ComNasInc3Column), value, dt760_001.ComNasInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property ProNasInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProNasInc3Column), dt760_001.ProNasInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.ProNasInc3Column), value, dt760_001.ProNasInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property TipoSoggInc3() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.TipoSoggInc3Column), dt760_001.TipoSoggInc3Column.ColumnName)
            End Get
            Set
                If (Not ("0|1|2|3|4".Contains(value.ToString()))) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc3 della tabella 760_001", value.ToString))
                Else
                    Me.SetField(Me(dt760_001.TipoSoggInc3Column), value, dt760_001.TipoSoggInc3Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CodComResInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodComResInc3Column), dt760_001.CodComResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodComResInc3Column), value, dt760_001.CodComResInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property ComResInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComResInc3Column), dt760_001.ComResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.ComResInc3Column), value, dt760_001.ComResInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property ProResInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProResInc3Column), dt760_001.ProResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.ProResInc3Column), value, dt760_001.ProResInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property IndResInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.IndResInc3Column), dt760_001.IndResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.IndResInc3Column), value, dt760_001.IndResInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property CapResInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CapResInc3Column), dt760_001.CapResInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CapResInc3Column), value, dt760_001.CapResInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoInc3() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TelefonoInc3Column), dt760_001.TelefonoInc3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.TelefonoInc3Column), value, dt760_001.TelefonoInc3Column.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaInc4() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodAnaInc4Column), dt760_001.CodAnaInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.CodAnaInc4Column), value, dt760_001.CodAnaInc4Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarCarInc4() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarCarInc4Column), dt760_001.DatVarCarInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.DatVarCarInc4Column), value, dt760_001.DatVarCarInc4Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCarInc4() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarCarInc4Column), dt760_001.OraVarCarInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.OraVarCarInc4Column), value, dt760_001.OraVarCarInc4Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAnaInc4() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarAnaInc4Column), dt760_001.DatVarAnaInc4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(dt760_001.DatVarAnaInc4Column), value, dt760_001.DatVarAnaInc4Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
