Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_072
    Inherits DataSetBase
    
    Partial Public Class _760_072Row
        Inherits DataRowBase
        
        Public ReadOnly Property PerditeNoComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerditeNoCompColumn), Me.dt760_072.PerditeNoCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Rileva dell'utile/perdita d'esercizio a riserva degli utili a nuovo
        '''</summary>
        Public Property ReddLordo_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddLordo_c2Column), Me.dt760_072.ReddLordo_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddLordo_c2Column), value, Me.dt760_072.ReddLordo_c2Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Rileva dell'utile/perdita d'esercizio a riserva degli utili a nuovo
        '''</summary>
        Public ReadOnly Property ReddLordo_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddLordo_c2Column), Me.dt760_072.ReddLordo_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Erogazioni a titolo di liberalità
        '''</summary>
        Public Property ErogLib_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ErogLib_c1Column), Me.dt760_072.ErogLib_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ErogLib_c1Column), value, Me.dt760_072.ErogLib_c1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Erogazioni a titolo di liberalità
        '''</summary>
        Public ReadOnly Property ErogLib_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ErogLib_c1Column), Me.dt760_072.ErogLib_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Erogazioni a titolo di liberalità
        '''</summary>
        Public Property ErogLib_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ErogLib_c2Column), Me.dt760_072.ErogLib_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ErogLib_c2Column), value, Me.dt760_072.ErogLib_c2Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Erogazioni a titolo di liberalità
        '''</summary>
        Public ReadOnly Property ErogLib_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ErogLib_c2Column), Me.dt760_072.ErogLib_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Reddito (perdita) determinato in via extra-contabile
        '''</summary>
        Public Property Reddito() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RedditoColumn), Me.dt760_072.RedditoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RedditoColumn), value, Me.dt760_072.RedditoColumn.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Reddito (perdita) determinato in via extra-contabile
        '''</summary>
        Public ReadOnly Property Reddito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.RedditoColumn), Me.dt760_072.RedditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Reddito imponibile, oppure perdita
        '''</summary>
        Public Property ReddImposte() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddImposteColumn), Me.dt760_072.ReddImposteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddImposteColumn), value, Me.dt760_072.ReddImposteColumn.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Reddito imponibile, oppure perdita
        '''</summary>
        Public ReadOnly Property ReddImposte(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddImposteColumn), Me.dt760_072.ReddImposteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Ritenute subite sulle somme pagate/accreditate
        '''</summary>
        Public Property RitPrecC1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitPrecC1Column), Me.dt760_072.RitPrecC1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RitPrecC1Column), value, Me.dt760_072.RitPrecC1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Ritenute subite sulle somme pagate/accreditate
        '''</summary>
        Public ReadOnly Property RitPrecC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitPrecC1Column), Me.dt760_072.RitPrecC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Ritenute subite su utili da partecipazione
        '''</summary>
        Public Property RitProvC1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitProvC1Column), Me.dt760_072.RitProvC1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RitProvC1Column), value, Me.dt760_072.RitProvC1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Ritenute subite su utili da partecipazione
        '''</summary>
        Public ReadOnly Property RitProvC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitProvC1Column), Me.dt760_072.RitProvC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Bonifici
        '''</summary>
        Public Property RitBonifici() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitBonificiColumn), Me.dt760_072.RitBonificiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RitBonificiColumn), value, Me.dt760_072.RitBonificiColumn.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Bonifici
        '''</summary>
        Public ReadOnly Property RitBonifici(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitBonificiColumn), Me.dt760_072.RitBonificiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Ritenute subite a titolo di acconto
        '''</summary>
        Public Property RitAttC1() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitAttC1Column), Me.dt760_072.RitAttC1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.RitAttC1Column), value, Me.dt760_072.RitAttC1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Ritenute subite a titolo di acconto
        '''</summary>
        Public ReadOnly Property RitAttC1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_072.RitAttC1Column), Me.dt760_072.RitAttC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale delle ritenute da scomputare
        '''</summary>
        Public Property TotRitenuteC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRitenuteC1Column), Me.dt760_072.TotRitenuteC1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotRitenuteC1Column), value, Me.dt760_072.TotRitenuteC1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Totale delle ritenute da scomputare
        '''</summary>
        Public ReadOnly Property TotRitenuteC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRitenuteC1Column), Me.dt760_072.TotRitenuteC1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale delle ritenute da scomputare
        '''</summary>
        Public Property TotRitenutePN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRitenutePNColumn), Me.dt760_072.TotRitenutePNColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.TotRitenutePNColumn), value, Me.dt760_072.TotRitenutePNColumn.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Totale delle ritenute da scomputare
        '''</summary>
        Public ReadOnly Property TotRitenutePN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.TotRitenutePNColumn), Me.dt760_072.TotRitenutePNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Riserve da utili con vincolo di destinazione
        '''</summary>
        Public Property ReddTrust_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddTrust_c1Column), Me.dt760_072.ReddTrust_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddTrust_c1Column), value, Me.dt760_072.ReddTrust_c1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Riserve da utili con vincolo di destinazione
        '''</summary>
        Public ReadOnly Property ReddTrust_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddTrust_c1Column), Me.dt760_072.ReddTrust_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Riserve da utili con vincolo di destinazione
        '''</summary>
        Public Property ReddTrust_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddTrust_c2Column), Me.dt760_072.ReddTrust_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddTrust_c2Column), value, Me.dt760_072.ReddTrust_c2Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Riserve da utili con vincolo di destinazione
        '''</summary>
        Public ReadOnly Property ReddTrust_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddTrust_c2Column), Me.dt760_072.ReddTrust_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Riserve da utili con vincolo di destinazione
        '''</summary>
        Public Property ReddTrust_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddTrust_c3Column), Me.dt760_072.ReddTrust_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.ReddTrust_c3Column), value, Me.dt760_072.ReddTrust_c3Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Riserve da utili con vincolo di destinazione
        '''</summary>
        Public ReadOnly Property ReddTrust_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.ReddTrust_c3Column), Me.dt760_072.ReddTrust_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Perdite precedenti con vincolo di destinazione
        '''</summary>
        Public Property PerdPrecTrust_c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c1Column), Me.dt760_072.PerdPrecTrust_c1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerdPrecTrust_c1Column), value, Me.dt760_072.PerdPrecTrust_c1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Perdite precedenti con vincolo di destinazione
        '''</summary>
        Public ReadOnly Property PerdPrecTrust_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c1Column), Me.dt760_072.PerdPrecTrust_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Perdite precedenti con vincolo di destinazione
        '''</summary>
        Public Property PerdPrecTrust_c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c2Column), Me.dt760_072.PerdPrecTrust_c2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerdPrecTrust_c2Column), value, Me.dt760_072.PerdPrecTrust_c2Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Perdite precedenti con vincolo di destinazione
        '''</summary>
        Public ReadOnly Property PerdPrecTrust_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c2Column), Me.dt760_072.PerdPrecTrust_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Perdite precedenti con vincolo di destinazione
        '''</summary>
        Public Property PerdPrecTrust_c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c3Column), Me.dt760_072.PerdPrecTrust_c3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PerdPrecTrust_c3Column), value, Me.dt760_072.PerdPrecTrust_c3Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Perdite precedenti con vincolo di destinazione
        '''</summary>
        Public ReadOnly Property PerdPrecTrust_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PerdPrecTrust_c3Column), Me.dt760_072.PerdPrecTrust_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Situazione
        '''</summary>
        Public Property Situazione() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_072.SituazioneColumn), Me.dt760_072.SituazioneColumn.ColumnName)
            End Get
            Set
                If "0|1|2|3".Contains(value.ToString()) Then
                    Me.SetField(Me(Me.dt760_072.SituazioneColumn), value, Me.dt760_072.SituazioneColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Situazione della tabella 760_072", value.ToString()))
                End If
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
        '''<summary>
        '''Avanzo (disavanzo) di gestione all'inizio dell'esercizio - ateriorita'
        '''</summary>
        Public Property AV_CreFondC1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AV_CreFondC1Column), Me.dt760_072.AV_CreFondC1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AV_CreFondC1Column), value, Me.dt760_072.AV_CreFondC1Column.ColumnName)
                '#SetterStandard:"Maschere_760"
            End Set
        End Property
        
    End Class
    
End Class
