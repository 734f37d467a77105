Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760Prec
    Inherits DataSetBase

    Partial Public Class _760_001Row
        Inherits DataRowBase

        Public Property MailInviataRiepENC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataRiepENCColumn), Me.dt760_001.MailInviataRiepENCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataRiepENCColumn), Value, Me.dt760_001.MailInviataRiepENCColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiepCNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataRiepCNMColumn), Me.dt760_001.MailInviataRiepCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataRiepCNMColumn), Value, Me.dt760_001.MailInviataRiepCNMColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVerSC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataVerSCColumn), Me.dt760_001.MailInviataVerSCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataVerSCColumn), Value, Me.dt760_001.MailInviataVerSCColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVerENC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataVerENCColumn), Me.dt760_001.MailInviataVerENCColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataVerENCColumn), Value, Me.dt760_001.MailInviataVerENCColumn.ColumnName)
            End Set
        End Property

        Public Property Regione() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.RegioneColumn), Me.dt760_001.RegioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.RegioneColumn), Value, Me.dt760_001.RegioneColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataSaldoIAcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_001.MailInviataSaldoIAccColumn), Me.dt760_001.MailInviataSaldoIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataSaldoIAccColumn), Value, Me.dt760_001.MailInviataSaldoIAccColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataIIAcc() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataIIAccColumn), Me.dt760_001.MailInviataIIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataIIAccColumn), Value, Me.dt760_001.MailInviataIIAccColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataCirc() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataCircColumn), Me.dt760_001.MailInviataCircColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataCircColumn), Value, Me.dt760_001.MailInviataCircColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataVers() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInviataVersColumn), Me.dt760_001.MailInviataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInviataVersColumn), Value, Me.dt760_001.MailInviataVersColumn.ColumnName)
            End Set
        End Property

        Public Property MailInvVersamenti() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.MailInvVersamentiColumn), Me.dt760_001.MailInvVersamentiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.MailInvVersamentiColumn), Value, Me.dt760_001.MailInvVersamentiColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.ForzaDatiColumn), Me.dt760_001.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.ForzaDatiColumn), Value, Me.dt760_001.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property StpDatCarR() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_001.StpDatCarRColumn), Me.dt760_001.StpDatCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    Dim msg = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StpDatCarR della tabella 760_001", Value.ToString)
                    MsgBox(msg)
                Else
                    Me.SetField(Me(Me.dt760_001.StpDatCarRColumn), Value, Me.dt760_001.StpDatCarRColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CollImmobiliDis() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.CollImmobiliDisColumn), Me.dt760_001.CollImmobiliDisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.CollImmobiliDisColumn), Value, Me.dt760_001.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property

        Public Property VariazioneCodFis() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_001.VariazioneCodFisColumn), Me.dt760_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1".Contains(Value.ToString) Then
                    Dim msg = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella 760_001", Value.ToString)
                    MsgBox(msg)
                Else
                    Me.SetField(Me(Me.dt760_001.VariazioneCodFisColumn), Value, Me.dt760_001.VariazioneCodFisColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property StatoPost() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_001.StatoPostColumn), Me.dt760_001.StatoPostColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    Dim msg = String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoPost della tabella 760_001", Value.ToString)
                    MsgBox(msg)
                Else
                    Me.SetField(Me(Me.dt760_001.StatoPostColumn), Value, Me.dt760_001.StatoPostColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property S_OldIC() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldICColumn), Me.dt760_001.S_OldICColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldICColumn), Value, Me.dt760_001.S_OldICColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldF() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldFColumn), Me.dt760_001.S_OldFColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldFColumn), Value, Me.dt760_001.S_OldFColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldI() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldIColumn), Me.dt760_001.S_OldIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldIColumn), Value, Me.dt760_001.S_OldIColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldK() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldKColumn), Me.dt760_001.S_OldKColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldKColumn), Value, Me.dt760_001.S_OldKColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldM() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldMColumn), Me.dt760_001.S_OldMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldMColumn), Value, Me.dt760_001.S_OldMColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldN() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldNColumn), Me.dt760_001.S_OldNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldNColumn), Value, Me.dt760_001.S_OldNColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldPN() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldPNColumn), Me.dt760_001.S_OldPNColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldPNColumn), Value, Me.dt760_001.S_OldPNColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldX() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldXColumn), Me.dt760_001.S_OldXColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldXColumn), Value, Me.dt760_001.S_OldXColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldO() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldOColumn), Me.dt760_001.S_OldOColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldOColumn), Value, Me.dt760_001.S_OldOColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldQ() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldQColumn), Me.dt760_001.S_OldQColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldQColumn), Value, Me.dt760_001.S_OldQColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldU() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldUColumn), Me.dt760_001.S_OldUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldUColumn), Value, Me.dt760_001.S_OldUColumn.ColumnName)
            End Set
        End Property
        Public Property S_OldComp() As String
            Get
                Return GetFieldString(Me(Me.dt760_001.S_OldCompColumn), Me.dt760_001.S_OldCompColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_001.S_OldCompColumn), Value, Me.dt760_001.S_OldCompColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
