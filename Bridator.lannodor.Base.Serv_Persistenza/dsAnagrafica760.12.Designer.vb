Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_088 As _760_088DataTable

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ChiaveCustomColumn), dt760_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.ChiaveCustomColumn), value, dt760_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property TipoStampa() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.TipoStampaColumn), dt760_088.TipoStampaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.TipoStampaColumn), value, dt760_088.TipoStampaColumn.ColumnName)
            End Set
        End Property

        Public Property DisplaySt() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.DisplayStColumn), dt760_088.DisplayStColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.DisplayStColumn), value, dt760_088.DisplayStColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.PronStaColumn), dt760_088.PronStaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.PronStaColumn), value, dt760_088.PronStaColumn.ColumnName)
            End Set
        End Property

        Public Property CompRedditi() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.CompRedditiColumn), dt760_088.CompRedditiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.CompRedditiColumn), value, dt760_088.CompRedditiColumn.ColumnName)
            End Set
        End Property

        Public Property CompVO() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.CompVOColumn), dt760_088.CompVOColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.CompVOColumn), value, dt760_088.CompVOColumn.ColumnName)
            End Set
        End Property

        Public Property ISA() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ISAColumn), dt760_088.ISAColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.ISAColumn), value, dt760_088.ISAColumn.ColumnName)
            End Set
        End Property

        Public Property CompTrust() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.CompTrustColumn), dt760_088.CompTrustColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CompTrust della tabella 760_088", value.ToString))
                Else
                    SetField(Me(Me.dt760_088.CompTrustColumn), value, dt760_088.CompTrustColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property RettPrimaPres() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.RettPrimaPresColumn), dt760_088.RettPrimaPresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.RettPrimaPresColumn), value, dt760_088.RettPrimaPresColumn.ColumnName)
            End Set
        End Property

        Public Property RettPrimaPresIRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.RettPrimaPresIRAPColumn), dt760_088.RettPrimaPresIRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.RettPrimaPresIRAPColumn), value, dt760_088.RettPrimaPresIRAPColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriCont() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.IntErroriContColumn), dt760_088.IntErroriContColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.IntErroriContColumn), value, dt760_088.IntErroriContColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriContIRAP() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.IntErroriContIRAPColumn), dt760_088.IntErroriContIRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.IntErroriContIRAPColumn), value, dt760_088.IntErroriContIRAPColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriContCNM() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.IntErroriContCNMColumn), dt760_088.IntErroriContCNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.IntErroriContCNMColumn), value, dt760_088.IntErroriContCNMColumn.ColumnName)
            End Set
        End Property

        Public Property BarISARH() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.BarISARHColumn), dt760_088.BarISARHColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.BarISARHColumn), value, dt760_088.BarISARHColumn.ColumnName)
            End Set
        End Property

        Public Property NoStudiFComp() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.NoStudiFCompColumn), dt760_088.NoStudiFCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.NoStudiFCompColumn), value, dt760_088.NoStudiFCompColumn.ColumnName)
            End Set
        End Property

        Public Property NoStudiGComp() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.NoStudiGCompColumn), dt760_088.NoStudiGCompColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.NoStudiGCompColumn), value, dt760_088.NoStudiGCompColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSocCons() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.TipoSocConsColumn), dt760_088.TipoSocConsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSocCons della tabella 760_088", value.ToString))
                Else
                    SetField(Me(Me.dt760_088.TipoSocConsColumn), value, dt760_088.TipoSocConsColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property ConsolNaz() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ConsolNazColumn), dt760_088.ConsolNazColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.ConsolNazColumn), value, dt760_088.ConsolNazColumn.ColumnName)
            End Set
        End Property

        Public Property ConsolMond() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.ConsolMondColumn), dt760_088.ConsolMondColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.ConsolMondColumn), value, dt760_088.ConsolMondColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSocTrasp() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.TipoSocTraspColumn), dt760_088.TipoSocTraspColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSocTrasp della tabella 760_088", value.ToString))
                Else
                    SetField(Me(Me.dt760_088.TipoSocTraspColumn), value, dt760_088.TipoSocTraspColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Messaggi() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.MessaggiColumn), dt760_088.MessaggiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_088.MessaggiColumn), value, dt760_088.MessaggiColumn.ColumnName)
            End Set
        End Property

        Public Property EseguiMes() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.EseguiMesColumn), dt760_088.EseguiMesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.EseguiMesColumn), value, dt760_088.EseguiMesColumn.ColumnName)
            End Set
        End Property

        Public Property GestF24() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.GestF24Column), dt760_088.GestF24Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestF24 della tabella 760_088", value.ToString))
                Else
                    SetField(Me(Me.dt760_088.GestF24Column), value, dt760_088.GestF24Column.ColumnName)
                End If
            End Set
        End Property

        Public Property BlackOut() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.BlackOutColumn), dt760_088.BlackOutColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.BlackOutColumn), value, dt760_088.BlackOutColumn.ColumnName)
            End Set
        End Property

        Public Property DaCalcolare() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.DaCalcolareColumn), dt760_088.DaCalcolareColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.DaCalcolareColumn), value, dt760_088.DaCalcolareColumn.ColumnName)
            End Set
        End Property

        Public Property Ricalcola760() As String
            Get
                Return GetFieldString(Me(Me.dt760_088.Ricalcola760Column), dt760_088.Ricalcola760Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_088.Ricalcola760Column), value, dt760_088.Ricalcola760Column.ColumnName)
            End Set
        End Property

        Public Property Forzatura() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_088.ForzaturaColumn), dt760_088.ForzaturaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox([String].Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Forzatura della tabella 760_088", value.ToString))
                Else
                    SetField(Me(Me.dt760_088.ForzaturaColumn), value, dt760_088.ForzaturaColumn.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
