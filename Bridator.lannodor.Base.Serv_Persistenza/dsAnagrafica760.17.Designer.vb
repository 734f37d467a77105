Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Scartata_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Scartata_CNMColumn), Me.dt760_088.Scartata_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.Scartata_CNMColumn), value, Me.dt760_088.Scartata_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property Annotazioni_CNM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Annotazioni_CNMColumn), Me.dt760_088.Annotazioni_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.Annotazioni_CNMColumn), value, Me.dt760_088.Annotazioni_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property InvioAvviso_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.InvioAvviso_IRAPColumn), Me.dt760_088.InvioAvviso_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.InvioAvviso_IRAPColumn), value, Me.dt760_088.InvioAvviso_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAvviso_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.RicezAvviso_IRAPColumn), Me.dt760_088.RicezAvviso_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.RicezAvviso_IRAPColumn), value, Me.dt760_088.RicezAvviso_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property InvioAltreCom_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.InvioAltreCom_IRAPColumn), Me.dt760_088.InvioAltreCom_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.InvioAltreCom_IRAPColumn), value, Me.dt760_088.InvioAltreCom_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property RicezAltreCom_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.RicezAltreCom_IRAPColumn), Me.dt760_088.RicezAltreCom_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.RicezAltreCom_IRAPColumn), value, Me.dt760_088.RicezAltreCom_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property VistoConf_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.VistoConf_IRAPColumn), Me.dt760_088.VistoConf_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.VistoConf_IRAPColumn), value, Me.dt760_088.VistoConf_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Presenta_IRAP() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.Presenta_IRAPColumn), Me.dt760_088.Presenta_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1|2|3|4").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Presenta_IRAP della tabella 760_088", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_088.Presenta_IRAPColumn), value, Me.dt760_088.Presenta_IRAPColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property DatConsegna_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.DatConsegna_IRAPColumn), Me.dt760_088.DatConsegna_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.DatConsegna_IRAPColumn), value, Me.dt760_088.DatConsegna_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property NumProtTel1_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.NumProtTel1_IRAPColumn), Me.dt760_088.NumProtTel1_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.NumProtTel1_IRAPColumn), value, Me.dt760_088.NumProtTel1_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property NumProtTel2_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.NumProtTel2_IRAPColumn), Me.dt760_088.NumProtTel2_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.NumProtTel2_IRAPColumn), value, Me.dt760_088.NumProtTel2_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Scartata_IRAP() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.Scartata_IRAPColumn), Me.dt760_088.Scartata_IRAPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.Scartata_IRAPColumn), value, Me.dt760_088.Scartata_IRAPColumn.ColumnName)
            End Set
        End Property


        Public Property TrasfDaF24Avvenuto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.TrasfDaF24AvvenutoColumn), Me.dt760_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.TrasfDaF24AvvenutoColumn), value, Me.dt760_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property


        Public Property SitPart() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.SitPartColumn), Me.dt760_088.SitPartColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.SitPartColumn), value, Me.dt760_088.SitPartColumn.ColumnName)
            End Set
        End Property

        Public Property SitPart_Irap() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.SitPart_IrapColumn), Me.dt760_088.SitPart_IrapColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.SitPart_IrapColumn), value, Me.dt760_088.SitPart_IrapColumn.ColumnName)
            End Set
        End Property

        Public Property SitPart_CNM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_088.SitPart_CNMColumn), Me.dt760_088.SitPart_CNMColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_088.SitPart_CNMColumn), value, Me.dt760_088.SitPart_CNMColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ConvYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConvYesColumn), Me.dt760_088.ChkLst_ConvYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConvYesColumn), value, Me.dt760_088.ChkLst_ConvYesColumn.ColumnName)
            End Set
        End Property


        Public Property ChkLst_ConvNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConvNoColumn), Me.dt760_088.ChkLst_ConvNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConvNoColumn), value, Me.dt760_088.ChkLst_ConvNoColumn.ColumnName)
            End Set
        End Property


        Public Property ChkLst_ConvUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_ConvUnNecColumn), Me.dt760_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_ConvUnNecColumn), value, Me.dt760_088.ChkLst_ConvUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AnagYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AnagYesColumn), Me.dt760_088.ChkLst_AnagYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_AnagYesColumn), value, Me.dt760_088.ChkLst_AnagYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AnagNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AnagNoColumn), Me.dt760_088.ChkLst_AnagNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_AnagNoColumn), value, Me.dt760_088.ChkLst_AnagNoColumn.ColumnName)
            End Set
        End Property


        Public Property ChkLst_AnagUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_AnagUnNecColumn), Me.dt760_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_AnagUnNecColumn), value, Me.dt760_088.ChkLst_AnagUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RappYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RappYesColumn), Me.dt760_088.ChkLst_RappYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RappYesColumn), value, Me.dt760_088.ChkLst_RappYesColumn.ColumnName)
            End Set
        End Property


        Public Property ChkLst_RappNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RappNoColumn), Me.dt760_088.ChkLst_RappNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RappNoColumn), value, Me.dt760_088.ChkLst_RappNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_RappUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_RappUnNecColumn), Me.dt760_088.ChkLst_RappUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_RappUnNecColumn), value, Me.dt760_088.ChkLst_RappUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_IncYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_IncYesColumn), Me.dt760_088.ChkLst_IncYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_IncYesColumn), value, Me.dt760_088.ChkLst_IncYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_IncNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_IncNoColumn), Me.dt760_088.ChkLst_IncNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_IncNoColumn), value, Me.dt760_088.ChkLst_IncNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_IncUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_088.ChkLst_IncUnNecColumn), Me.dt760_088.ChkLst_IncUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_088.ChkLst_IncUnNecColumn), value, Me.dt760_088.ChkLst_IncUnNecColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
