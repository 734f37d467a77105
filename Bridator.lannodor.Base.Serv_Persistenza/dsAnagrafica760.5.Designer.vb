Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class dsAnagrafica760
    Inherits DataSetBase
    
    Partial Public Class _760_001Row
        Inherits DataRowBase
        
        Private dt760_001 As _760_001DataTable
        
        Public Property NomeInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeIncColumn), Me.dt760_001.NomeIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.NomeIncColumn), value, Me.dt760_001.NomeIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property SessoInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SessoIncColumn), Me.dt760_001.SessoIncColumn.ColumnName)
            End Get
            Set
                If value IsNot Nothing AndAlso (" |M|F".Split("|"c).Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc della tabella 760_001", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                Else
                    Me.SetField(Of String)(Me(Me.dt760_001.SessoIncColumn), value, Me.dt760_001.SessoIncColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DatNasInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatNasIncColumn), Me.dt760_001.DatNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.DatNasIncColumn), value, Me.dt760_001.DatNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodComNasInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComNasIncColumn), Me.dt760_001.CodComNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CodComNasIncColumn), value, Me.dt760_001.CodComNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComNasInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComNasIncColumn), Me.dt760_001.ComNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.ComNasIncColumn), value, Me.dt760_001.ComNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProNasInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProNasIncColumn), Me.dt760_001.ProNasIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.ProNasIncColumn), value, Me.dt760_001.ProNasIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoSoggInc() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoSoggIncColumn), Me.dt760_001.TipoSoggIncColumn.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc della tabella 760_001", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                Else
                    Me.SetField(Of System.Int16)(Me(Me.dt760_001.TipoSoggIncColumn), value, Me.dt760_001.TipoSoggIncColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CodComResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComResIncColumn), Me.dt760_001.CodComResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CodComResIncColumn), value, Me.dt760_001.CodComResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ComResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComResIncColumn), Me.dt760_001.ComResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.ComResIncColumn), value, Me.dt760_001.ComResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property ProResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProResIncColumn), Me.dt760_001.ProResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.ProResIncColumn), value, Me.dt760_001.ProResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property IndResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.IndResIncColumn), Me.dt760_001.IndResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.IndResIncColumn), value, Me.dt760_001.IndResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property CapResInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CapResIncColumn), Me.dt760_001.CapResIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CapResIncColumn), value, Me.dt760_001.CapResIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property TelefonoInc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.TelefonoIncColumn), Me.dt760_001.TelefonoIncColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.TelefonoIncColumn), value, Me.dt760_001.TelefonoIncColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodAnaInc2Column), Me.dt760_001.CodAnaInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CodAnaInc2Column), value, Me.dt760_001.CodAnaInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarCarInc2Column), Me.dt760_001.DatVarCarInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.DatVarCarInc2Column), value, Me.dt760_001.DatVarCarInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarCarInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarCarInc2Column), Me.dt760_001.OraVarCarInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.OraVarCarInc2Column), value, Me.dt760_001.OraVarCarInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatVarAnaInc2Column), Me.dt760_001.DatVarAnaInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.DatVarAnaInc2Column), value, Me.dt760_001.DatVarAnaInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAnaInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.OraVarAnaInc2Column), Me.dt760_001.OraVarAnaInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.OraVarAnaInc2Column), value, Me.dt760_001.OraVarAnaInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodFisInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodFisInc2Column), Me.dt760_001.CodFisInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CodFisInc2Column), value, Me.dt760_001.CodFisInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property CognomeInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CognomeInc2Column), Me.dt760_001.CognomeInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CognomeInc2Column), value, Me.dt760_001.CognomeInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property NomeInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.NomeInc2Column), Me.dt760_001.NomeInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.NomeInc2Column), value, Me.dt760_001.NomeInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property SessoInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.SessoInc2Column), Me.dt760_001.SessoInc2Column.ColumnName)
            End Get
            Set
                If value IsNot Nothing AndAlso (" |M|F".Split("|"c).Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc2 della tabella 760_001", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                Else
                    Me.SetField(Of String)(Me(Me.dt760_001.SessoInc2Column), value, Me.dt760_001.SessoInc2Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DatNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.DatNasInc2Column), Me.dt760_001.DatNasInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.DatNasInc2Column), value, Me.dt760_001.DatNasInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property CodComNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComNasInc2Column), Me.dt760_001.CodComNasInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CodComNasInc2Column), value, Me.dt760_001.CodComNasInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property ComNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ComNasInc2Column), Me.dt760_001.ComNasInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.ComNasInc2Column), value, Me.dt760_001.ComNasInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property ProNasInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.ProNasInc2Column), Me.dt760_001.ProNasInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.ProNasInc2Column), value, Me.dt760_001.ProNasInc2Column.ColumnName)
            End Set
        End Property
        
        Public Property TipoSoggInc2() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_001.TipoSoggInc2Column), Me.dt760_001.TipoSoggInc2Column.ColumnName)
            End Get
            Set
                If ("0|1|2|3|4".Contains(value.ToString) = False) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc2 della tabella 760_001", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                Else
                    Me.SetField(Of System.Int16)(Me(Me.dt760_001.TipoSoggInc2Column), value, Me.dt760_001.TipoSoggInc2Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property CodComResInc2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.CodComResInc2Column), Me.dt760_001.CodComResInc2Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_001.CodComResInc2Column), value, Me.dt760_001.CodComResInc2Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
