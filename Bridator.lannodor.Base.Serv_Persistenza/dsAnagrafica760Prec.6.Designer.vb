Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760Prec
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property CodAnaInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodAnaInc5Column), dt760_001.CodAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodAnaInc5Column), Value, dt760_001.CodAnaInc5Column.ColumnName)
            End Set
        End Property

        Public Property DatVarCarInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarCarInc5Column), dt760_001.DatVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarCarInc5Column), Value, dt760_001.DatVarCarInc5Column.ColumnName)
            End Set
        End Property

        Public Property OraVarCarInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarCarInc5Column), dt760_001.OraVarCarInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarCarInc5Column), Value, dt760_001.OraVarCarInc5Column.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatVarAnaInc5Column), dt760_001.DatVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatVarAnaInc5Column), Value, dt760_001.DatVarAnaInc5Column.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.OraVarAnaInc5Column), dt760_001.OraVarAnaInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.OraVarAnaInc5Column), Value, dt760_001.OraVarAnaInc5Column.ColumnName)
            End Set
        End Property

        Public Property CodFisInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodFisInc5Column), dt760_001.CodFisInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodFisInc5Column), Value, dt760_001.CodFisInc5Column.ColumnName)
            End Set
        End Property

        Public Property CognomeInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CognomeInc5Column), dt760_001.CognomeInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CognomeInc5Column), Value, dt760_001.CognomeInc5Column.ColumnName)
            End Set
        End Property

        Public Property NomeInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.NomeInc5Column), dt760_001.NomeInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.NomeInc5Column), Value, dt760_001.NomeInc5Column.ColumnName)
            End Set
        End Property

        Public Property SessoInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.SessoInc5Column), dt760_001.SessoInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value IsNot Nothing AndAlso Not (" |M|F").Split("|"c).Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoInc5 della tabella 760_001", Value.ToString))
                    Exit Property
                End If

                MyBase.SetField(Me(Me.dt760_001.SessoInc5Column), Value, dt760_001.SessoInc5Column.ColumnName)
            End Set
        End Property

        Public Property DatNasInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatNasInc5Column), dt760_001.DatNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatNasInc5Column), Value, dt760_001.DatNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property CodComNasInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComNasInc5Column), dt760_001.CodComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComNasInc5Column), Value, dt760_001.CodComNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property ComNasInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComNasInc5Column), dt760_001.ComNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ComNasInc5Column), Value, dt760_001.ComNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property ProNasInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ProNasInc5Column), dt760_001.ProNasInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ProNasInc5Column), Value, dt760_001.ProNasInc5Column.ColumnName)
            End Set
        End Property

        Public Property TipoSoggInc5() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_001.TipoSoggInc5Column), dt760_001.TipoSoggInc5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not ("0|1|2|3|4").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSoggInc5 della tabella 760_001", Value.ToString))
                    Exit Property
                End If

                MyBase.SetField(Me(Me.dt760_001.TipoSoggInc5Column), Value, dt760_001.TipoSoggInc5Column.ColumnName)
            End Set
        End Property

        Public Property CodComResInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CodComResInc5Column), dt760_001.CodComResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CodComResInc5Column), Value, dt760_001.CodComResInc5Column.ColumnName)
            End Set
        End Property

        Public Property ComResInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ComResInc5Column), dt760_001.ComResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ComResInc5Column), Value, dt760_001.ComResInc5Column.ColumnName)
            End Set
        End Property

        Public Property ProResInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ProResInc5Column), dt760_001.ProResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ProResInc5Column), Value, dt760_001.ProResInc5Column.ColumnName)
            End Set
        End Property

        Public Property IndResInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.IndResInc5Column), dt760_001.IndResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.IndResInc5Column), Value, dt760_001.IndResInc5Column.ColumnName)
            End Set
        End Property

        Public Property CapResInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.CapResInc5Column), dt760_001.CapResInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.CapResInc5Column), Value, dt760_001.CapResInc5Column.ColumnName)
            End Set
        End Property

        Public Property PrefInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.PrefInc5Column), dt760_001.PrefInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.PrefInc5Column), Value, dt760_001.PrefInc5Column.ColumnName)
            End Set
        End Property

        Public Property TelInc5() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.TelInc5Column), dt760_001.TelInc5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.TelInc5Column), Value, dt760_001.TelInc5Column.ColumnName)
            End Set
        End Property

        Public Property ScaForn_IRAP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.ScaForn_IRAPColumn), dt760_001.ScaForn_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.ScaForn_IRAPColumn), Value, dt760_001.ScaForn_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property DatIniProc_IRAP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatIniProc_IRAPColumn), dt760_001.DatIniProc_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatIniProc_IRAPColumn), Value, dt760_001.DatIniProc_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property DatFinProc_IRAP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.DatFinProc_IRAPColumn), dt760_001.DatFinProc_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.DatFinProc_IRAPColumn), Value, dt760_001.DatFinProc_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property NoTerm_IRAP() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.NoTerm_IRAPColumn), dt760_001.NoTerm_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.NoTerm_IRAPColumn), Value, dt760_001.NoTerm_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataIrap() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.MailInviataIrapColumn), dt760_001.MailInviataIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.MailInviataIrapColumn), Value, dt760_001.MailInviataIrapColumn.ColumnName)
            End Set
        End Property

        Public Property MailImpTelIrap() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.MailImpTelIrapColumn), dt760_001.MailImpTelIrapColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.MailImpTelIrapColumn), Value, dt760_001.MailImpTelIrapColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiepSC() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_001.MailInviataRiepSCColumn), dt760_001.MailInviataRiepSCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_001.MailInviataRiepSCColumn), Value, dt760_001.MailInviataRiepSCColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
