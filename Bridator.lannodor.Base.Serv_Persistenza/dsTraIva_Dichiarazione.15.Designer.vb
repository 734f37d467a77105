Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
  Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        Public Property CompQ() As String
            Get
                Return GetFieldString(Me(dtIVA_088.CompQColumn), dtIVA_088.CompQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.CompQColumn), Value, dtIVA_088.CompQColumn.ColumnName)
            End Set
        End Property

        Public Property Comp_VQ() As String
            Get
                Return GetFieldString(Me(dtIVA_088.Comp_VQColumn), dtIVA_088.Comp_VQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.Comp_VQColumn), Value, dtIVA_088.Comp_VQColumn.ColumnName)
            End Set
        End Property

        Public Property NumVQ() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumVQColumn), dtIVA_088.NumVQColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.NumVQColumn), Value, dtIVA_088.NumVQColumn.ColumnName)
            End Set
        End Property

        Public Property NumCS() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.NumCSColumn), dtIVA_088.NumCSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.NumCSColumn), Value, dtIVA_088.NumCSColumn.ColumnName)
            End Set
        End Property

        Public Property StpQ() As String
            Get
                Return GetFieldString(Me(dtIVA_088.StpQColumn), dtIVA_088.StpQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.StpQColumn), Value, dtIVA_088.StpQColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVQ() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVQColumn), dtIVA_088.StatoMessaggiVQColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiVQColumn), Value, dtIVA_088.StatoMessaggiVQColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEsoneroVistoConf() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.FlagEsoneroVistoConfColumn), dtIVA_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.FlagEsoneroVistoConfColumn), Value, dtIVA_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Set
        End Property

        Public Property EsoneroVistoConf() As String
            Get
                Return GetFieldString(Me(dtIVA_088.EsoneroVistoConfColumn), dtIVA_088.EsoneroVistoConfColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.EsoneroVistoConfColumn), Value, dtIVA_088.EsoneroVistoConfColumn.ColumnName)
            End Set
        End Property

        Public Property SocIvaGruppo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.SocIvaGruppoColumn), dtIVA_088.SocIvaGruppoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.SocIvaGruppoColumn), Value, dtIVA_088.SocIvaGruppoColumn.ColumnName)
            End Set
        End Property

        Public Property IVATrasfSocIvaGruppo() As Long
            Get
                Return GetFieldlong(Me(dtIVA_088.IVATrasfSocIvaGruppoColumn), dtIVA_088.IVATrasfSocIvaGruppoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_088.IVATrasfSocIvaGruppoColumn), Value, dtIVA_088.IVATrasfSocIvaGruppoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IVATrasfSocIvaGruppo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_088.IVATrasfSocIvaGruppoColumn), dtIVA_088.IVATrasfSocIvaGruppoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property StatoMessaggiVP() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiVPColumn), dtIVA_088.StatoMessaggiVPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiVPColumn), Value, dtIVA_088.StatoMessaggiVPColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarCompVP() As String
            Get
                Return GetFieldString(Me(dtIVA_088.DatVarCompVPColumn), dtIVA_088.DatVarCompVPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.DatVarCompVPColumn), Value, dtIVA_088.DatVarCompVPColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarCompVP() As String
            Get
                Return GetFieldString(Me(dtIVA_088.OraVarCompVPColumn), dtIVA_088.OraVarCompVPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.OraVarCompVPColumn), Value, dtIVA_088.OraVarCompVPColumn.ColumnName)
            End Set
        End Property

        Public Property ImpCasFiscEseguito() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ImpCasFiscEseguitoColumn), dtIVA_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ImpCasFiscEseguitoColumn), Value, dtIVA_088.ImpCasFiscEseguitoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_SpecOleoYes() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_SpecOleoYesColumn), dtIVA_088.ChkLst_SpecOleoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_SpecOleoYesColumn), Value, dtIVA_088.ChkLst_SpecOleoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_SpecOleoNo() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_SpecOleoNoColumn), dtIVA_088.ChkLst_SpecOleoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_SpecOleoNoColumn), Value, dtIVA_088.ChkLst_SpecOleoNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_SpecOleoUnNec() As String
            Get
                Return GetFieldString(Me(dtIVA_088.ChkLst_SpecOleoUnNecColumn), dtIVA_088.ChkLst_SpecOleoUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.ChkLst_SpecOleoUnNecColumn), Value, dtIVA_088.ChkLst_SpecOleoUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ConsideraVersato() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.ConsideraVersatoColumn), dtIVA_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)

                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella IVA_088", value.ToString))
                    Exit Property
                End If

                SetField(Me(dtIVA_088.ConsideraVersatoColumn), Value, dtIVA_088.ConsideraVersatoColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiCS() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoMessaggiCSColumn), dtIVA_088.StatoMessaggiCSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.StatoMessaggiCSColumn), Value, dtIVA_088.StatoMessaggiCSColumn.ColumnName)
            End Set
        End Property

        Public Property StatoArchModIva() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoArchModIvaColumn), dtIVA_088.StatoArchModIvaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.StatoArchModIvaColumn), Value, dtIVA_088.StatoArchModIvaColumn.ColumnName)
            End Set
        End Property

        Public Property StatoArchImpegno() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoArchImpegnoColumn), dtIVA_088.StatoArchImpegnoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.StatoArchImpegnoColumn), Value, dtIVA_088.StatoArchImpegnoColumn.ColumnName)
            End Set
        End Property

        Public Property StatoArchModIva26PR() As Short
            Get
                Return GetFieldShort(Me(dtIVA_088.StatoArchModIva26PRColumn), dtIVA_088.StatoArchModIva26PRColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_088.StatoArchModIva26PRColumn), Value, dtIVA_088.StatoArchModIva26PRColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarArch() As String
            Get
                Return GetFieldString(Me(dtIVA_088.DatVarArchColumn), dtIVA_088.DatVarArchColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.DatVarArchColumn), Value, dtIVA_088.DatVarArchColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarArch() As String
            Get
                Return GetFieldString(Me(dtIVA_088.OraVarArchColumn), dtIVA_088.OraVarArchColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.OraVarArchColumn), Value, dtIVA_088.OraVarArchColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpArch() As String
            Get
                Return GetFieldString(Me(dtIVA_088.SiglaOpArchColumn), dtIVA_088.SiglaOpArchColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_088.SiglaOpArchColumn), Value, dtIVA_088.SiglaOpArchColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
