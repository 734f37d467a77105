Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsTraIMP_Anagrafica
    Inherits DataSetBase

    Partial Public Class _IMP_001Row
        Inherits DataRowBase

        Private dtIMP_001 As _IMP_001DataTable

        Public Property Natura() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.NaturaColumn), dtIMP_001.NaturaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|29|50|51|52|53|54|55|56|57|58|59|61|30|31|32|33|35|36|37|38|39|40|41|42|43|44|45").Contains(value.ToString()) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna Natura della tabella IMP_001")
                Else
                    SetField(Me(dtIMP_001.NaturaColumn), value, dtIMP_001.NaturaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodRegOld() As String
            Get
                Return GetFieldString(Me(dtIMP_001.CodRegOldColumn), dtIMP_001.CodRegOldColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.CodRegOldColumn), value, dtIMP_001.CodRegOldColumn.ColumnName)
            End Set
        End Property

        Public Property RegioneOld() As String
            Get
                Return GetFieldString(Me(dtIMP_001.RegioneOldColumn), dtIMP_001.RegioneOldColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.RegioneOldColumn), value, dtIMP_001.RegioneOldColumn.ColumnName)
            End Set
        End Property

        Public Property ImpConOld() As String
            Get
                Return GetFieldString(Me(dtIMP_001.ImpConOldColumn), dtIMP_001.ImpConOldColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.ImpConOldColumn), value, dtIMP_001.ImpConOldColumn.ColumnName)
            End Set
        End Property

        Public Property CodAttOld() As String
            Get
                Return GetFieldString(Me(dtIMP_001.CodAttOldColumn), dtIMP_001.CodAttOldColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.CodAttOldColumn), value, dtIMP_001.CodAttOldColumn.ColumnName)
            End Set
        End Property

        Public Property DesAttOld() As String
            Get
                Return GetFieldString(Me(dtIMP_001.DesAttOldColumn), dtIMP_001.DesAttOldColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.DesAttOldColumn), value, dtIMP_001.DesAttOldColumn.ColumnName)
            End Set
        End Property

        Public Property CalcDispIrapOld() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.CalcDispIrapOldColumn), dtIMP_001.CalcDispIrapOldColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIMP_001.CalcDispIrapOldColumn), value, dtIMP_001.CalcDispIrapOldColumn.ColumnName)
            End Set
        End Property

        Public Property CodSogOld() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.CodSogOldColumn), dtIMP_001.CodSogOldColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIMP_001.CodSogOldColumn), value, dtIMP_001.CodSogOldColumn.ColumnName)
            End Set
        End Property

        Public Property DispIrapOld() As String
            Get
                Return GetFieldString(Me(dtIMP_001.DispIrapOldColumn), dtIMP_001.DispIrapOldColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.DispIrapOldColumn), value, dtIMP_001.DispIrapOldColumn.ColumnName)
            End Set
        End Property

        Public Property EditCampiCol() As String
            Get
                Return GetFieldString(Me(dtIMP_001.EditCampiColColumn), dtIMP_001.EditCampiColColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.EditCampiColColumn), value, dtIMP_001.EditCampiColColumn.ColumnName)
            End Set
        End Property

        Public Property VariazioneCodFis() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.VariazioneCodFisColumn), dtIMP_001.VariazioneCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1").Contains(value.ToString()) Then
                    MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna VariazioneCodFis della tabella IMP_001")
                Else
                    SetField(Me(dtIMP_001.VariazioneCodFisColumn), value, dtIMP_001.VariazioneCodFisColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property StatoDivPost() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.StatoDivPostColumn), dtIMP_001.StatoDivPostColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIMP_001.StatoDivPostColumn), value, dtIMP_001.StatoDivPostColumn.ColumnName)
            End Set
        End Property

        Public Property SocInCorso() As String
            Get
                Return GetFieldString(Me(dtIMP_001.SocInCorsoColumn), dtIMP_001.SocInCorsoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.SocInCorsoColumn), value, dtIMP_001.SocInCorsoColumn.ColumnName)
            End Set
        End Property

        Public Property MaggiorazioneIres() As String
            Get
                Return GetFieldString(Me(dtIMP_001.MaggiorazioneIresColumn), dtIMP_001.MaggiorazioneIresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.MaggiorazioneIresColumn), value, dtIMP_001.MaggiorazioneIresColumn.ColumnName)
            End Set
        End Property

        Public Property MaggiIresAnnoPrec() As String
            Get
                Return GetFieldString(Me(dtIMP_001.MaggiIresAnnoPrecColumn), dtIMP_001.MaggiIresAnnoPrecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.MaggiIresAnnoPrecColumn), value, dtIMP_001.MaggiIresAnnoPrecColumn.ColumnName)
            End Set
        End Property

        Public Property CollImmobiliDis() As String
            Get
                Return GetFieldString(Me(dtIMP_001.CollImmobiliDisColumn), dtIMP_001.CollImmobiliDisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.CollImmobiliDisColumn), value, dtIMP_001.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataRiep() As String
            Get
                Return GetFieldString(Me(dtIMP_001.MailInviataRiepColumn), dtIMP_001.MailInviataRiepColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.MailInviataRiepColumn), value, dtIMP_001.MailInviataRiepColumn.ColumnName)
            End Set
        End Property

        Public Property NonResidente() As String
            Get
                Return GetFieldString(Me(dtIMP_001.NonResidenteColumn), dtIMP_001.NonResidenteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.NonResidenteColumn), value, dtIMP_001.NonResidenteColumn.ColumnName)
            End Set
        End Property

        Public Property StabOrg() As String
            Get
                Return GetFieldString(Me(dtIMP_001.StabOrgColumn), dtIMP_001.StabOrgColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.StabOrgColumn), value, dtIMP_001.StabOrgColumn.ColumnName)
            End Set
        End Property

        Public Property ImpresaSociale() As String
            Get
                Return GetFieldString(Me(dtIMP_001.ImpresaSocialeColumn), dtIMP_001.ImpresaSocialeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.ImpresaSocialeColumn), value, dtIMP_001.ImpresaSocialeColumn.ColumnName)
            End Set
        End Property

        Public Property CodCafCassFisc() As String
            Get
                Return GetFieldString(Me(dtIMP_001.CodCafCassFiscColumn), dtIMP_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.CodCafCassFiscColumn), value, dtIMP_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property

        Public Property AddIRES() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.AddIRESColumn), dtIMP_001.AddIRESColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIMP_001.AddIRESColumn), value, dtIMP_001.AddIRESColumn.ColumnName)
            End Set
        End Property

        Public Property ContMagg() As Short
            Get
                Return GetFieldShort(Me(dtIMP_001.ContMaggColumn), dtIMP_001.ContMaggColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIMP_001.ContMaggColumn), value, dtIMP_001.ContMaggColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dtIMP_001.Sys_NumArcColumn), dtIMP_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.Sys_NumArcColumn), value, dtIMP_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIMP_001.Sys_IdentityColumn), dtIMP_001.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dtIMP_001.Sys_IdentityColumn), value, dtIMP_001.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property AddIRESNew() As String
            Get
                Return GetFieldString(Me(dtIMP_001.AddIRESNewColumn), dtIMP_001.AddIRESNewColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIMP_001.AddIRESNewColumn), value, dtIMP_001.AddIRESNewColumn.ColumnName)
            End Set
        End Property

        Public Function GetIMP_088Rows() As _IMP_088Row()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("IMP_001IMP_088")), _IMP_088Row())
        End Function

    End Class

End Class
