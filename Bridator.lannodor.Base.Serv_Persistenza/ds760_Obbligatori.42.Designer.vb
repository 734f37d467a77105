Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase
    
    
    Partial Public Class _760_032Row
        Inherits DataRowBase
        
        '''<summary>
        '''Variazione Tot. studi di settore ((RF01, col. 2 + RF01, col. 3)-(RF01, col. 6 + RF01, col. 7))
        '''</summary>
        Public ReadOnly Property TotStudiD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotStudiDColumn), Me.dt760_032.TotStudiDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Variazione Altre componenti (RF14, col. 2 + RF14, col. 3)
        '''</summary>
        Public Property AltreImpIAccD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIAccDColumn), Me.dt760_032.AltreImpIAccDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.AltreImpIAccDColumn), value, Me.dt760_032.AltreImpIAccDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpIAccD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIAccDColumn), Me.dt760_032.AltreImpIAccDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Variazoni in diminuzione (colonna2)
        '''</summary>
        Public Property TotSalD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotSalDColumn), Me.dt760_032.TotSalDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotSalDColumn), value, Me.dt760_032.TotSalDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSalD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotSalDColumn), Me.dt760_032.TotSalDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Credito d'imposta
        '''</summary>
        Public Property TotCreDimID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIDColumn), Me.dt760_032.TotCreDimIDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotCreDimIDColumn), value, Me.dt760_032.TotCreDimIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIDColumn), Me.dt760_032.TotCreDimIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Versamenti
        '''</summary>
        Public Property TotVersID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIDColumn), Me.dt760_032.TotVersIDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotVersIDColumn), value, Me.dt760_032.TotVersIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIDColumn), Me.dt760_032.TotVersIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Acconto 2 IRPEG
        '''</summary>
        Public Property Ac2IrpegD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrpegDColumn), Me.dt760_032.Ac2IrpegDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.Ac2IrpegDColumn), value, Me.dt760_032.Ac2IrpegDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2IrpegD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrpegDColumn), Me.dt760_032.Ac2IrpegDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Acconto 2 IRAP
        '''</summary>
        Public Property Ac2IrapD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrapDColumn), Me.dt760_032.Ac2IrapDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.Ac2IrapDColumn), value, Me.dt760_032.Ac2IrapDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2IrapD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2IrapDColumn), Me.dt760_032.Ac2IrapDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Acconto 2 Maggiorazione 
        '''</summary>
        Public Property Ac2MaggIresD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2MaggIresDColumn), Me.dt760_032.Ac2MaggIresDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.Ac2MaggIresDColumn), value, Me.dt760_032.Ac2MaggIresDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac2MaggIresD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.Ac2MaggIresDColumn), Me.dt760_032.Ac2MaggIresDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Variazione Altre componenti
        '''</summary>
        Public Property AltreImpIIAccD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIIAccDColumn), Me.dt760_032.AltreImpIIAccDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.AltreImpIIAccDColumn), value, Me.dt760_032.AltreImpIIAccDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AltreImpIIAccD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.AltreImpIIAccDColumn), Me.dt760_032.AltreImpIIAccDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Acconti
        '''</summary>
        Public Property TotAccIID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotAccIIDColumn), Me.dt760_032.TotAccIIDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotAccIIDColumn), value, Me.dt760_032.TotAccIIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotAccIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotAccIIDColumn), Me.dt760_032.TotAccIIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Credito d'imposta
        '''</summary>
        Public Property TotCreDimIID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIIDColumn), Me.dt760_032.TotCreDimIIDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotCreDimIIDColumn), value, Me.dt760_032.TotCreDimIIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreDimIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotCreDimIIDColumn), Me.dt760_032.TotCreDimIIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Versamenti
        '''</summary>
        Public Property TotVersIID() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIIDColumn), Me.dt760_032.TotVersIIDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotVersIIDColumn), value, Me.dt760_032.TotVersIIDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersIID(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersIIDColumn), Me.dt760_032.TotVersIIDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Totale Versamenti
        '''</summary>
        Public Property TotVersD() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersDColumn), Me.dt760_032.TotVersDColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TotVersDColumn), value, Me.dt760_032.TotVersDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotVersD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TotVersDColumn), Me.dt760_032.TotVersDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Determina il comportamento della riga in caso di presenza di modelli CONSOLIDATO li
        '''vedo subito
        '''</summary>
        Public Property RipDaConsolidato() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_032.RipDaConsolidatoColumn), Me.dt760_032.RipDaConsolidatoColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaConsolidato della tabella 760_032", value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dt760_032.RipDaConsolidatoColumn), value, Me.dt760_032.RipDaConsolidatoColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Imposta sostitutiva su plusvalenze da realizzo Attivita Immobiliari (es.area 
        '''terreni) con aliquota del 20%
        '''</summary>
        Public Property TassPlusvIres() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvIresColumn), Me.dt760_032.TassPlusvIresColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TassPlusvIresColumn), value, Me.dt760_032.TassPlusvIresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvIres(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvIresColumn), Me.dt760_032.TassPlusvIresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Imposta sostitutiva  su plusvalenze derivanti dal realizzo di beni ammortizzabili 
        '''e non (es. aree fabbricabili), esclusi, per quanto riguarda le attivit?????? immobiliari,
        '''i terreni classificabili come area fabbricabile
        '''</summary>
        Public Property TassPlusvMagg() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvMaggColumn), Me.dt760_032.TassPlusvMaggColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TassPlusvMaggColumn), value, Me.dt760_032.TassPlusvMaggColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvMaggColumn), Me.dt760_032.TassPlusvMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Imposta sostitutiva sulla plusvalenza  conseguita dal rimborso o cancellazione 
        '''dalle scritture contabili delle seconde case e strumentali
        '''</summary>
        Public Property TassPlusvIntFin() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvIntFinColumn), Me.dt760_032.TassPlusvIntFinColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TassPlusvIntFinColumn), value, Me.dt760_032.TassPlusvIntFinColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvIntFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvIntFinColumn), Me.dt760_032.TassPlusvIntFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Imposta sostitutiva sulla plusvalenza prevista dalla ex legge 577
        '''</summary>
        Public Property TassPlusvAdd() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvAddColumn), Me.dt760_032.TassPlusvAddColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.TassPlusvAddColumn), value, Me.dt760_032.TassPlusvAddColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TassPlusvAdd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.TassPlusvAddColumn), Me.dt760_032.TassPlusvAddColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        '''<summary>
        '''Deduzione per investimenti in start up iii
        '''</summary>
        Public Property DetraInvStartUp() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_032.DetraInvStartUpColumn), Me.dt760_032.DetraInvStartUpColumn.ColumnName, false)
            End Get
            Set
                SetField(Me(Me.dt760_032.DetraInvStartUpColumn), value, Me.dt760_032.DetraInvStartUpColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
