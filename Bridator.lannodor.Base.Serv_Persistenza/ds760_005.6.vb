Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_005
    Inherits DataSetBase

    ''' <summary>
    ''' Rappresenta le righe della tabella [760_005] della base dati sottostante.
    ''' </summary>
    Public Partial Class _760_005Row
        Inherits DataRowBase

#Region "Variabili membro"
#End Region

        ''' <summary>
        ''' Codice fiscale (2003)
        ''' </summary>
        Public Property S45CodFis5() As String
            Get
                ' Unlike the amount columns, the tax code is read with GetFieldString, which takes
                ' no flag argument.
                Return Me.GetFieldString(Me(dt760_005.S45CodFis5Column), dt760_005.S45CodFis5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_005.S45CodFis5Column), value, dt760_005.S45CodFis5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Perdite precedenti dai Redditi
        ''' </summary>
        Public Property PerdPrec_DaTN() As Long
            Get
                ' The plain getter always passes False as the third argument; the bolNegative
                ' overload below forwards the caller's flag, so calling that overload with False
                ' returns the same value as this getter.
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_DaTNColumn), dt760_005.PerdPrec_DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter has no clamp and no overload, so a negative amount is stored as
                ' given; zeroing negatives happens only on the bolNegative read.
                Me.SetField(Me(dt760_005.PerdPrec_DaTNColumn), value, dt760_005.PerdPrec_DaTNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Perdite precedenti dai Redditi (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdPrec_DaTN(ByVal bolNegative As Boolean) As Long
            Get
                ' This repeats the column lookup of the plain getter, so a change of column for
                ' PerdPrec_DaTN has to be made in both properties; the same holds for every amount
                ' pair below.
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_DaTNColumn), dt760_005.PerdPrec_DaTNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Perdite precedenti da determinazione di gruppo
        ''' </summary>
        Public Property PerdPrec_DaGN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_DaGNColumn), dt760_005.PerdPrec_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdPrec_DaGNColumn), value, dt760_005.PerdPrec_DaGNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Perdite precedenti da determinazione di gruppo (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdPrec_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_DaGNColumn), dt760_005.PerdPrec_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Perdite precedenti trasferite nel consolidato
        ''' </summary>
        Public Property PerdPrec_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_DaPNColumn), dt760_005.PerdPrec_DaPNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdPrec_DaPNColumn), value, dt760_005.PerdPrec_DaPNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Perdite precedenti trasferite nel consolidato (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdPrec_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrec_DaPNColumn), dt760_005.PerdPrec_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 2008 Perdite precedenti oggetto di riporto dai Redditi
        ''' </summary>
        Public Property PerdPrecB_DaTN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrecB_DaTNColumn), dt760_005.PerdPrecB_DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdPrecB_DaTNColumn), value, dt760_005.PerdPrecB_DaTNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 2008 Perdite precedenti oggetto di riporto dai Redditi (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdPrecB_DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrecB_DaTNColumn), dt760_005.PerdPrecB_DaTNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 2008 Perdite precedenti oggetto di riporto da determinazione di gruppo
        ''' </summary>
        Public Property PerdPrecB_DaGN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrecB_DaGNColumn), dt760_005.PerdPrecB_DaGNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdPrecB_DaGNColumn), value, dt760_005.PerdPrecB_DaGNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 2008 Perdite precedenti oggetto di riporto da determinazione di gruppo (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdPrecB_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrecB_DaGNColumn), dt760_005.PerdPrecB_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' 2008 Perdite precedenti oggetto di riporto trasferite nel consolidato
        ''' </summary>
        Public Property PerdPrecB_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrecB_DaPNColumn), dt760_005.PerdPrecB_DaPNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdPrecB_DaPNColumn), value, dt760_005.PerdPrecB_DaPNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' 2008 Perdite precedenti oggetto di riporto trasferite nel consolidato (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdPrecB_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdPrecB_DaPNColumn), dt760_005.PerdPrecB_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Perdite correnti dai Redditi (2003)
        ''' </summary>
        Public Property PerdCorr_DaTN() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdCorr_DaTNColumn), dt760_005.PerdCorr_DaTNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdCorr_DaTNColumn), value, dt760_005.PerdCorr_DaTNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Perdite correnti dai Redditi (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdCorr_DaTN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdCorr_DaTNColumn), dt760_005.PerdCorr_DaTNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Perdite correnti da R. Fondi (2003)
        ''' </summary>
        Public Property PerdCorr_DaRF() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdCorr_DaRFColumn), dt760_005.PerdCorr_DaRFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.PerdCorr_DaRFColumn), value, dt760_005.PerdCorr_DaRFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Perdite correnti da R. Fondi (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property PerdCorr_DaRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.PerdCorr_DaRFColumn), dt760_005.PerdCorr_DaRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Utilizzo perdite entro il terzo periodo d'imposta e successivo limitatamente al 20% del reddito imponibile
        ''' </summary>
        Public Property UtiNoTassFuturi() As Long
            Get
                ' Nothing here applies the 20% limit named in the summary; the setter stores any
                ' Long it receives.
                Return Me.GetFieldlong(Me(dt760_005.UtiNoTassFuturiColumn), dt760_005.UtiNoTassFuturiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.UtiNoTassFuturiColumn), value, dt760_005.UtiNoTassFuturiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Utilizzo perdite entro il terzo periodo d'imposta e successivo limitatamente al 20% del reddito imponibile (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property UtiNoTassFuturi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.UtiNoTassFuturiColumn), dt760_005.UtiNoTassFuturiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DecisioneMassiva, Eccedenza riferibile alla maggiorazione e' calcolata da Ufficio
        ''' </summary>
        Public Property CompNeg() As Long
            Get
                ' Stored as Long like the amounts, and read with the same False/bolNegative
                ' pattern.
                Return Me.GetFieldlong(Me(dt760_005.CompNegColumn), dt760_005.CompNegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.CompNegColumn), value, dt760_005.CompNegColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DecisioneMassiva, Eccedenza riferibile alla maggiorazione e' calcolata da Ufficio (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property CompNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.CompNegColumn), dt760_005.CompNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sez. 1-3 Di cui eccedenza ACE utilizzata [CAMPO EDITABILE]
        ''' </summary>
        Public Property S113ACE() As System.Int16
            Get
                ' Flag columns are read through GetFieldShort as Int16 and have no overload that
                ' zeroes negatives.
                Return Me.GetFieldShort(Me(dt760_005.S113ACEColumn), dt760_005.S113ACEColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Contains runs a substring test on "0|1", but the only Int16 texts found inside
                ' it are "0" and "1", so exactly those two values pass; -1 or 10 fail.
                If Not "0|1".Contains(value.ToString) Then
                    ' Any other value only shows this message and the setter returns without
                    ' writing, so the row keeps bridator previous S113ACE and the caller gets no
                    ' exception or result to check.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S113ACE della tabella 760_005", value.ToString))
                Else
                    ' Only a value that passed the 0/1 check reaches the row.
                    Me.SetField(Me(dt760_005.S113ACEColumn), value, dt760_005.S113ACEColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Sez. 1-3 Calcola maggiorazione [CAMPO EDITABILE]
        ''' </summary>
        Public Property S113CalcEcc() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_005.S113CalcEccColumn), dt760_005.S113CalcEccColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Unlike S113ACE, this setter does no range check, so any Int16 is stored.
                Me.SetField(Me(dt760_005.S113CalcEccColumn), value, dt760_005.S113CalcEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sez 1-3 Eccedenza Credito per Irap
        ''' </summary>
        Public Property S113EcccreIRAP() As Long
            Get
                ' Section 1-3 keeps bridator own IRAP credit surplus column, separate from
                ' S114EcccreIRAP; this property reads and writes only S113EcccreIRAPColumn.
                Return Me.GetFieldlong(Me(dt760_005.S113EcccreIRAPColumn), dt760_005.S113EcccreIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S113EcccreIRAPColumn), value, dt760_005.S113EcccreIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sez 1-3 Eccedenza Credito per Irap (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property S113EcccreIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S113EcccreIRAPColumn), dt760_005.S113EcccreIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sez. 1-3 Eccedenza risultante dalla precedente dichiarazione
        ''' </summary>
        Public Property S113EccRip() As Long
            Get
                ' Section 1-3 carried surplus uses S113EccRipColumn, distinct from S114EccRip.
                Return Me.GetFieldlong(Me(dt760_005.S113EccRipColumn), dt760_005.S113EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S113EccRipColumn), value, dt760_005.S113EccRipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sez. 1-3 Eccedenza risultante dalla precedente dichiarazione (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property S113EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S113EccRipColumn), dt760_005.S113EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sez. 1-4 Calcola r.ecc.Riport. [CAMPO EDITABILE]
        ''' </summary>
        Public Property S114CalcRendTot() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_005.S114CalcRendTotColumn), dt760_005.S114CalcRendTotColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' No range check here either; any Int16 is stored.
                Me.SetField(Me(dt760_005.S114CalcRendTotColumn), value, dt760_005.S114CalcRendTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sez. 1-4 Credito dCompensare RENDITA TOTALE
        ''' </summary>
        Public Property S114_RendTot() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S114_RendTotColumn), dt760_005.S114_RendTotColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S114_RendTotColumn), value, dt760_005.S114_RendTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sez. 1-4 Credito dCompensare RENDITA TOTALE (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property S114_RendTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S114_RendTotColumn), dt760_005.S114_RendTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sez. 1-4 Eccedenza risultante da ultima dichiarazione
        ''' </summary>
        Public Property S114EccRip() As Long
            Get
                ' Section 1-4 surplus uses S114EccRipColumn, distinct from S113EccRip.
                Return Me.GetFieldlong(Me(dt760_005.S114EccRipColumn), dt760_005.S114EccRipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S114EccRipColumn), value, dt760_005.S114EccRipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sez. 1-4 Eccedenza risultante da ultima dichiarazione (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property S114EccRip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S114EccRipColumn), dt760_005.S114EccRipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sez. 1-4 Calcola eccedenza
        ''' </summary>
        Public Property S114CalcEcc() As System.Int16
            Get
                Return Me.GetFieldShort(Me(dt760_005.S114CalcEccColumn), dt760_005.S114CalcEccColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' No range check, unlike S113ACE; any Int16 is stored.
                Me.SetField(Me(dt760_005.S114CalcEccColumn), value, dt760_005.S114CalcEccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sez. 1-4 Eccedenza credito per Irap
        ''' </summary>
        Public Property S114EcccreIRAP() As Long
            Get
                ' Section 1-4 IRAP credit surplus lives in S114EcccreIRAPColumn, a different
                ' column from S113EcccreIRAP; this property touches only that column.
                Return Me.GetFieldlong(Me(dt760_005.S114EcccreIRAPColumn), dt760_005.S114EcccreIRAPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(dt760_005.S114EcccreIRAPColumn), value, dt760_005.S114EcccreIRAPColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sez. 1-4 Eccedenza credito per Irap (valori negativi li trasforma in 0)
        ''' </summary>
        Public ReadOnly Property S114EcccreIRAP(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_005.S114EcccreIRAPColumn), dt760_005.S114EcccreIRAPColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
