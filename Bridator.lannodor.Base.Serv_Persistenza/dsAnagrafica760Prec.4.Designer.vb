Option Strict Off
Option Explicit On

Imports System

Partial Public Class dsAnagrafica760Prec
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_001Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property DatVarCarR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarCarRColumn), dt760_001.DatVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.DatVarCarRColumn), Value, dt760_001.DatVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCarR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarCarRColumn), dt760_001.OraVarCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.OraVarCarRColumn), Value, dt760_001.OraVarCarRColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarAnaR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatVarAnaRColumn), dt760_001.DatVarAnaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.DatVarAnaRColumn), Value, dt760_001.DatVarAnaRColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAnaR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.OraVarAnaRColumn), dt760_001.OraVarAnaRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.OraVarAnaRColumn), Value, dt760_001.OraVarAnaRColumn.ColumnName)
            End Set
        End Property

        Public Property DatCarOldR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatCarOldRColumn), dt760_001.DatCarOldRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.DatCarOldRColumn), Value, dt760_001.DatCarOldRColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisRColumn), dt760_001.CodFisRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CodFisRColumn), Value, dt760_001.CodFisRColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaSocR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodAnaSocRColumn), dt760_001.CodAnaSocRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CodAnaSocRColumn), Value, dt760_001.CodAnaSocRColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisSocDic_IRAP() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodFisSocDic_IRAPColumn), dt760_001.CodFisSocDic_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CodFisSocDic_IRAPColumn), Value, dt760_001.CodFisSocDic_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property CognomeR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CognomeRColumn), dt760_001.CognomeRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CognomeRColumn), Value, dt760_001.CognomeRColumn.ColumnName)
            End Set
        End Property

        Public Property NomeR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NomeRColumn), dt760_001.NomeRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.NomeRColumn), Value, dt760_001.NomeRColumn.ColumnName)
            End Set
        End Property

        Public Property SessoR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.SessoRColumn), dt760_001.SessoRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                If Value IsNot Nothing AndAlso " |M|F".Split("|"c).Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SessoR della tabella 760_001", Value.ToString))
                Else
                    Me.SetField(Me(dt760_001.SessoRColumn), Value, dt760_001.SessoRColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatNasR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatNasRColumn), dt760_001.DatNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.DatNasRColumn), Value, dt760_001.DatNasRColumn.ColumnName)
            End Set
        End Property

        Public Property CodComNasR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodComNasRColumn), dt760_001.CodComNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CodComNasRColumn), Value, dt760_001.CodComNasRColumn.ColumnName)
            End Set
        End Property

        Public Property ComNasR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ComNasRColumn), dt760_001.ComNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.ComNasRColumn), Value, dt760_001.ComNasRColumn.ColumnName)
            End Set
        End Property

        Public Property ProNasR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.ProNasRColumn), dt760_001.ProNasRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.ProNasRColumn), Value, dt760_001.ProNasRColumn.ColumnName)
            End Set
        End Property

        Public Property CodCarR() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.CodCarRColumn), dt760_001.CodCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1|2|3|4|5|6|8|9|10|13|14|15".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodCarR della tabella 760_001", Value.ToString))
                Else
                    Me.SetField(Me(dt760_001.CodCarRColumn), Value, dt760_001.CodCarRColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatCarR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.DatCarRColumn), dt760_001.DatCarRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.DatCarRColumn), Value, dt760_001.DatCarRColumn.ColumnName)
            End Set
        End Property

        Public Property PrefR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.PrefRColumn), dt760_001.PrefRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.PrefRColumn), Value, dt760_001.PrefRColumn.ColumnName)
            End Set
        End Property

        Public Property TelR() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.TelRColumn), dt760_001.TelRColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.TelRColumn), Value, dt760_001.TelRColumn.ColumnName)
            End Set
        End Property

        Public Property RifConv() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_001.RifConvColumn), dt760_001.RifConvColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_001.RifConvColumn), Value, dt760_001.RifConvColumn.ColumnName)
            End Set
        End Property

        Public Property NonInviareMail() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NonInviareMailColumn), dt760_001.NonInviareMailColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.NonInviareMailColumn), Value, dt760_001.NonInviareMailColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataSoc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataSocColumn), dt760_001.MailInviataSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.MailInviataSocColumn), Value, dt760_001.MailInviataSocColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataEnti() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataEntiColumn), dt760_001.MailInviataEntiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.MailInviataEntiColumn), Value, dt760_001.MailInviataEntiColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataImpTel() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataImpTelColumn), dt760_001.MailInviataImpTelColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.MailInviataImpTelColumn), Value, dt760_001.MailInviataImpTelColumn.ColumnName)
            End Set
        End Property

        Public Property NonInviareMailCNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.NonInviareMailCNMColumn), dt760_001.NonInviareMailCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.NonInviareMailCNMColumn), Value, dt760_001.NonInviareMailCNMColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataCNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInviataCNMColumn), dt760_001.MailInviataCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.MailInviataCNMColumn), Value, dt760_001.MailInviataCNMColumn.ColumnName)
            End Set
        End Property

        Public Property MailInvImpTelCNM() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.MailInvImpTelCNMColumn), dt760_001.MailInvImpTelCNMColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.MailInvImpTelCNMColumn), Value, dt760_001.MailInvImpTelCNMColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnaInc() As String
            Get
                Return Me.GetFieldString(Me(dt760_001.CodAnaIncColumn), dt760_001.CodAnaIncColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_001.CodAnaIncColumn), Value, dt760_001.CodAnaIncColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
