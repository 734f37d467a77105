Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        Public Property AgevTerrTipo_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AgevTerrTipo_3Column), Me.dt760_072.AgevTerrTipo_3Column.ColumnName)
            End Get
            Set
                If Value IsNot Nothing AndAlso ("  |60".Split("|"c).Contains(Value.ToString) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_3 della tabella 760_072", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_072.AgevTerrTipo_3Column), Value, Me.dt760_072.AgevTerrTipo_3Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property AgevTerrStato_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AgevTerrStato_3Column), Me.dt760_072.AgevTerrStato_3Column.ColumnName)
            End Get
            Set
                If Value IsNot Nothing AndAlso (" |A|B|C|D|E|F".Split("|"c).Contains(Value.ToString) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_3 della tabella 760_072", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_072.AgevTerrStato_3Column), Value, Me.dt760_072.AgevTerrStato_3Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property AgevTerrAnnDecor_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AgevTerrAnnDecor_3Column), Me.dt760_072.AgevTerrAnnDecor_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AgevTerrAnnDecor_3Column), Value, Me.dt760_072.AgevTerrAnnDecor_3Column.ColumnName)
            End Set
        End Property
        
        Public Property AgevTerrAnnRich_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AgevTerrAnnRich_3Column), Me.dt760_072.AgevTerrAnnRich_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AgevTerrAnnRich_3Column), Value, Me.dt760_072.AgevTerrAnnRich_3Column.ColumnName)
            End Set
        End Property
        
        Public Property AgevTerrPr_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.AgevTerrPr_3Column), Me.dt760_072.AgevTerrPr_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AgevTerrPr_3Column), Value, Me.dt760_072.AgevTerrPr_3Column.ColumnName)
            End Set
        End Property
        
        Public Property AvegTerrReddito_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AvegTerrReddito_3Column), Me.dt760_072.AvegTerrReddito_3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AvegTerrReddito_3Column), Value, Me.dt760_072.AvegTerrReddito_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AvegTerrReddito_3(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AvegTerrReddito_3Column), Me.dt760_072.AvegTerrReddito_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AgevTerrTotReddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AgevTerrTotRedditoColumn), Me.dt760_072.AgevTerrTotRedditoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AgevTerrTotRedditoColumn), Value, Me.dt760_072.AgevTerrTotRedditoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AgevTerrTotReddito(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AgevTerrTotRedditoColumn), Me.dt760_072.AgevTerrTotRedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicProv_S24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RicProv_S24Column), Me.dt760_072.RicProv_S24Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RicProv_S24Column), Value, Me.dt760_072.RicProv_S24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicProv_S24(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RicProv_S24Column), Me.dt760_072.RicProv_S24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RicProvAttIst_S25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RicProvAttIst_S25Column), Me.dt760_072.RicProvAttIst_S25Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RicProvAttIst_S25Column), Value, Me.dt760_072.RicProvAttIst_S25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RicProvAttIst_S25(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RicProvAttIst_S25Column), Me.dt760_072.RicProvAttIst_S25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeseCompNeg_S26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpeseCompNeg_S26Column), Me.dt760_072.SpeseCompNeg_S26Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SpeseCompNeg_S26Column), Value, Me.dt760_072.SpeseCompNeg_S26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeseCompNeg_S26(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SpeseCompNeg_S26Column), Me.dt760_072.SpeseCompNeg_S26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisAnteTrasf_S44() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisAnteTrasf_S44Column), Me.dt760_072.RisAnteTrasf_S44Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RisAnteTrasf_S44Column), Value, Me.dt760_072.RisAnteTrasf_S44Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisAnteTrasf_S44(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisAnteTrasf_S44Column), Me.dt760_072.RisAnteTrasf_S44Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisDivCopPerd_S45() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisDivCopPerd_S45Column), Me.dt760_072.RisDivCopPerd_S45Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RisDivCopPerd_S45Column), Value, Me.dt760_072.RisDivCopPerd_S45Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisDivCopPerd_S45(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisDivCopPerd_S45Column), Me.dt760_072.RisDivCopPerd_S45Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisSenzaOrigine_S46() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisSenzaOrigine_S46Column), Me.dt760_072.RisSenzaOrigine_S46Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RisSenzaOrigine_S46Column), Value, Me.dt760_072.RisSenzaOrigine_S46Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisSenzaOrigine_S46(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisSenzaOrigine_S46Column), Me.dt760_072.RisSenzaOrigine_S46Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RisConOrigine_S47() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisConOrigine_S47Column), Me.dt760_072.RisConOrigine_S47Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RisConOrigine_S47Column), Value, Me.dt760_072.RisConOrigine_S47Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RisConOrigine_S47(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RisConOrigine_S47Column), Me.dt760_072.RisConOrigine_S47Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumModUtiliEst() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.NumModUtiliEstColumn), Me.dt760_072.NumModUtiliEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.NumModUtiliEstColumn), Value, Me.dt760_072.NumModUtiliEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotUtiliDistribuiti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotUtiliDistribuitiColumn), Me.dt760_072.TotUtiliDistribuitiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotUtiliDistribuitiColumn), Value, Me.dt760_072.TotUtiliDistribuitiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotUtiliDistribuiti(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotUtiliDistribuitiColumn), Me.dt760_072.TotUtiliDistribuitiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredRedditi() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredRedditiColumn), Me.dt760_072.TotCredRedditiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotCredRedditiColumn), Value, Me.dt760_072.TotCredRedditiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredRedditi(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredRedditiColumn), Me.dt760_072.TotCredRedditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredReddPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredReddPNColumn), Me.dt760_072.TotCredReddPNColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotCredReddPNColumn), Value, Me.dt760_072.TotCredReddPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredReddPN(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredReddPNColumn), Me.dt760_072.TotCredReddPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredUtiliDist() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredUtiliDistColumn), Me.dt760_072.TotCredUtiliDistColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotCredUtiliDistColumn), Value, Me.dt760_072.TotCredUtiliDistColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredUtiliDist(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredUtiliDistColumn), Me.dt760_072.TotCredUtiliDistColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCredUtiliPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredUtiliPNColumn), Me.dt760_072.TotCredUtiliPNColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotCredUtiliPNColumn), Value, Me.dt760_072.TotCredUtiliPNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCredUtiliPN(ByVal bolNegative as Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotCredUtiliPNColumn), Me.dt760_072.TotCredUtiliPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
