Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_072
    Inherits DataSetBase

    Partial Public Class _760_072Row
        Inherits DataRowBase

        Public ReadOnly Property PerditeComp_c3Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PerditeComp_c3IresColumn), dt760_072.PerditeComp_c3IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PerditeComp_c4Ires As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PerditeComp_c4IresColumn), dt760_072.PerditeComp_c4IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.PerditeComp_c4IresColumn), value, dt760_072.PerditeComp_c4IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PerditeComp_c4Ires(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PerditeComp_c4IresColumn), dt760_072.PerditeComp_c4IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddTrustPNIres As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ReddTrustPNIresColumn), dt760_072.ReddTrustPNIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.ReddTrustPNIresColumn), value, dt760_072.ReddTrustPNIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddTrustPNIres(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ReddTrustPNIresColumn), dt760_072.ReddTrustPNIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Reddito_ENC_PFIres As Int64
            Get
                Return GetFieldlong(Me(dt760_072.Reddito_ENC_PFIresColumn), dt760_072.Reddito_ENC_PFIresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.Reddito_ENC_PFIresColumn), value, dt760_072.Reddito_ENC_PFIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Reddito_ENC_PFIres(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.Reddito_ENC_PFIresColumn), dt760_072.Reddito_ENC_PFIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvRat_c1 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PlusvRat_c1Column), dt760_072.PlusvRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.PlusvRat_c1Column), value, dt760_072.PlusvRat_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PlusvRat_c1Column), dt760_072.PlusvRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PlusvRat_c2 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PlusvRat_c2Column), dt760_072.PlusvRat_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.PlusvRat_c2Column), value, dt760_072.PlusvRat_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PlusvRat_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.PlusvRat_c2Column), dt760_072.PlusvRat_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaPlusv_c1 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuotaPlusv_c1Column), dt760_072.QuotaPlusv_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.QuotaPlusv_c1Column), value, dt760_072.QuotaPlusv_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPlusv_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuotaPlusv_c1Column), dt760_072.QuotaPlusv_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaPlusv_c2 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuotaPlusv_c2Column), dt760_072.QuotaPlusv_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.QuotaPlusv_c2Column), value, dt760_072.QuotaPlusv_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaPlusv_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuotaPlusv_c2Column), dt760_072.QuotaPlusv_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ContrRat_c1 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ContrRat_c1Column), dt760_072.ContrRat_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.ContrRat_c1Column), value, dt760_072.ContrRat_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ContrRat_c1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.ContrRat_c1Column), dt760_072.ContrRat_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaContr_c2 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuotaContr_c2Column), dt760_072.QuotaContr_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.QuotaContr_c2Column), value, dt760_072.QuotaContr_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaContr_c2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.QuotaContr_c2Column), dt760_072.QuotaContr_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgevTerrTipo_1 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrTipo_1Column), dt760_072.AgevTerrTipo_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                If value IsNot Nothing AndAlso Not "  |60".Split("|"c).Contains(value.ToString()) Then 
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_1 della tabella 760_072", value.ToString()))
                Else
                    SetField(Me(dt760_072.AgevTerrTipo_1Column), value, dt760_072.AgevTerrTipo_1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property AgevTerrStato_1 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrStato_1Column), dt760_072.AgevTerrStato_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString()) Then 
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_1 della tabella 760_072", value.ToString()))
                Else
                    SetField(Me(dt760_072.AgevTerrStato_1Column), value, dt760_072.AgevTerrStato_1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property AgevTerrAnnDecor_1 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrAnnDecor_1Column), dt760_072.AgevTerrAnnDecor_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_072.AgevTerrAnnDecor_1Column), value, dt760_072.AgevTerrAnnDecor_1Column.ColumnName)
            End Set
        End Property

        Public Property AgevTerrAnnRich_1 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrAnnRich_1Column), dt760_072.AgevTerrAnnRich_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_072.AgevTerrAnnRich_1Column), value, dt760_072.AgevTerrAnnRich_1Column.ColumnName)
            End Set
        End Property

        Public Property AgevTerrPr_1 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrPr_1Column), dt760_072.AgevTerrPr_1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_072.AgevTerrPr_1Column), value, dt760_072.AgevTerrPr_1Column.ColumnName)
            End Set
        End Property

        Public Property AvegTerrReddito_1 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.AvegTerrReddito_1Column), dt760_072.AvegTerrReddito_1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.AvegTerrReddito_1Column), value, dt760_072.AvegTerrReddito_1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AvegTerrReddito_1(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.AvegTerrReddito_1Column), dt760_072.AvegTerrReddito_1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgevTerrTipo_2 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrTipo_2Column), dt760_072.AgevTerrTipo_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                If value IsNot Nothing AndAlso Not "  |60".Split("|"c).Contains(value.ToString()) Then 
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_2 della tabella 760_072", value.ToString()))
                Else
                    SetField(Me(dt760_072.AgevTerrTipo_2Column), value, dt760_072.AgevTerrTipo_2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property AgevTerrStato_2 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrStato_2Column), dt760_072.AgevTerrStato_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                If value IsNot Nothing AndAlso Not " |A|B|C|D|E|F".Split("|"c).Contains(value.ToString()) Then 
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_2 della tabella 760_072", value.ToString()))
                Else
                    SetField(Me(dt760_072.AgevTerrStato_2Column), value, dt760_072.AgevTerrStato_2Column.ColumnName)
                End If
            End Set
        End Property

        Public Property AgevTerrAnnDecor_2 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrAnnDecor_2Column), dt760_072.AgevTerrAnnDecor_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_072.AgevTerrAnnDecor_2Column), value, dt760_072.AgevTerrAnnDecor_2Column.ColumnName)
            End Set
        End Property

        Public Property AgevTerrAnnRich_2 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrAnnRich_2Column), dt760_072.AgevTerrAnnRich_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_072.AgevTerrAnnRich_2Column), value, dt760_072.AgevTerrAnnRich_2Column.ColumnName)
            End Set
        End Property

        Public Property AgevTerrPr_2 As String
            Get
                Return GetFieldString(Me(dt760_072.AgevTerrPr_2Column), dt760_072.AgevTerrPr_2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_072.AgevTerrPr_2Column), value, dt760_072.AgevTerrPr_2Column.ColumnName)
            End Set
        End Property

        Public Property AvegTerrReddito_2 As Int64
            Get
                Return GetFieldlong(Me(dt760_072.AvegTerrReddito_2Column), dt760_072.AvegTerrReddito_2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_072.AvegTerrReddito_2Column), value, dt760_072.AvegTerrReddito_2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AvegTerrReddito_2(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_072.AvegTerrReddito_2Column), dt760_072.AvegTerrReddito_2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
