Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class ds760_138
    Inherits DataSetBase
    Partial Public Class _760_138Row
        Inherits DataRowBase

        '''<summary>
        ''' ANTICIPAZIONE - Rata
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S510RataN() As Short
            Get
                ' Instalment numbers are Short, while the amounts on the same row are Int64, so
                ' the two kinds of field are not interchangeable without a conversion.
                Return GetFieldShort(Me(dt760_138.S510RataNColumn), dt760_138.S510RataNColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Each setter passes the cell, the new value and the column name to SetField. The
                ' name must belong to the same column as the cell, or the two would describe
                ' different fields.
                SetField(Me(dt760_138.S510RataNColumn), value, dt760_138.S510RataNColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' ANTICIPAZIONE - Importo della rata
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S510ImpRata() As Int64
            Get
                ' Amounts are Int64 and are read with the flag fixed to False. A caller that needs
                ' the signed reading must use the overload that takes bolNegative.
                Return GetFieldlong(Me(dt760_138.S510ImpRataColumn), dt760_138.S510ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S510ImpRataColumn), value, dt760_138.S510ImpRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only and differs from the plain property only by passing the
        ''' caller's flag on to GetFieldlong. The plain getter is the same as calling it with False.
        ''' There is no matching setter, so amounts are always stored through the plain property.
        ''' </summary>
        Public ReadOnly Property S510ImpRata(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S510ImpRataColumn), dt760_138.S510ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' ANNO SPESE A SALDO
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S511Anno() As String
            Get
                ' The year is kept as a string, not a number. Comparisons on it are textual, so
                ' "2009" and " 2009" count as different values.
                Return GetFieldString(Me(dt760_138.S511AnnoColumn), dt760_138.S511AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S511AnnoColumn), value, dt760_138.S511AnnoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' SALDO - Periodo
        '''<remarks>
        '''Campo di tipo enumerativo
        ''' Il campo può assumere i seguenti valori:
        ''' 0 n.d.
        ''' 1 comma 1
        ''' 4 comma 4
        '''</remarks>
        '''</summary>
        Public Property S511Periodo() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S511PeriodoColumn), dt760_138.S511PeriodoColumn.ColumnName)
            End Get
            Set(value As Short)
                ' The check is a substring test on the text of the value, not a list lookup. Only
                ' 0, 1 and 4 get through today, because each allowed code is a single digit and no
                ' other Short's text appears inside "0|1|4". Negative values and numbers like 10
                ' or 14 fail. A code added to this string also admits every run of digits inside
                ' it, so adding 14 alone would let 1 and 4 through as well.
                If Not ("0|1|4").Contains(value.ToString) Then
                    ' A rejected value only shows a modal message box and then returns. No
                    ' exception is raised, so the column keeps whatever it held before and the
                    ' caller carries on as if the assignment had worked.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S511Periodo della tabella 760_138", value.ToString))
                Else
                    ' This is reached only for 0, 1 or 4, so S511Periodo never holds any other
                    ' value through this setter.
                    SetField(Me(dt760_138.S511PeriodoColumn), value, dt760_138.S511PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        '''<summary>
        ''' SALDO - Spese sostenute (totale)
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S511TotSpesa() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511TotSpesaColumn), dt760_138.S511TotSpesaColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S511TotSpesaColumn), value, dt760_138.S511TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This follows the same pattern as S510ImpRata: the plain getter equals this overload with
        ''' False, and writes go only through the plain property.
        ''' </summary>
        Public ReadOnly Property S511TotSpesa(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511TotSpesaColumn), dt760_138.S511TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' SALDO - Spese rimborsate nel modello 730/4-Redditi 2009
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S511SpesaMan() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511SpesaManColumn), dt760_138.S511SpesaManColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S511SpesaManColumn), value, dt760_138.S511SpesaManColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S511SpesaMan. Passing False gives the same result as the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property S511SpesaMan(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511SpesaManColumn), dt760_138.S511SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' SALDO - Detrazione
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S511Detraz() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511DetrazColumn), dt760_138.S511DetrazColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S511DetrazColumn), value, dt760_138.S511DetrazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S511Detraz. Passing False gives the same result as the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property S511Detraz(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511DetrazColumn), dt760_138.S511DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' SALDO - Rate in cui è stata ripartita la detrazione d'imposta per l'acquisto o la costruzione dell'abitazione principale
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        ''' Il seguente campo può assumere i valori numerici compresi tra 0 e 9
        '''</remarks>
        '''</summary>
        Public Property S511RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S511RateAnnColumn), dt760_138.S511RateAnnColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Unlike S511Periodo, this setter writes any Short it is given. The 0 to 9 range
                ' described above has to be kept by the caller, for example by a bounded input
                ' control.
                SetField(Me(dt760_138.S511RateAnnColumn), value, dt760_138.S511RateAnnColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' SALDO - Rata
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S511RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S511RataNColumn), dt760_138.S511RataNColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_138.S511RataNColumn), value, dt760_138.S511RataNColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' SALDO - Importo della rata
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S511ImpRata() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511ImpRataColumn), dt760_138.S511ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S511ImpRataColumn), value, dt760_138.S511ImpRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S511ImpRata. It reads the same column as the plain getter
        ''' and differs only by the flag.
        ''' </summary>
        Public ReadOnly Property S511ImpRata(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S511ImpRataColumn), dt760_138.S511ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' ANNO RIFERIMENTO TRANSIZIONE CREDITO 2 PER SPESE SOSTENUTE NEL 2007
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S512Anno() As String
            Get
                Return GetFieldString(Me(dt760_138.S512AnnoColumn), dt760_138.S512AnnoColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S512AnnoColumn), value, dt760_138.S512AnnoColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' SPESE - Spese sostenute (totale)
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S512TotSpesa() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512TotSpesaColumn), dt760_138.S512TotSpesaColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S512TotSpesaColumn), value, dt760_138.S512TotSpesaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S512TotSpesa. Passing False gives the same result as the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property S512TotSpesa(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512TotSpesaColumn), dt760_138.S512TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' SPESE - Spese rimborsate nel modello 730/4-Redditi 2009
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S512SpesaMan() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512SpesaManColumn), dt760_138.S512SpesaManColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S512SpesaManColumn), value, dt760_138.S512SpesaManColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S512SpesaMan. Passing False gives the same result as the
        ''' plain getter.
        ''' </summary>
        Public ReadOnly Property S512SpesaMan(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512SpesaManColumn), dt760_138.S512SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' SPESE - Detrazione
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S512Detraz() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512DetrazColumn), dt760_138.S512DetrazColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S512DetrazColumn), value, dt760_138.S512DetrazColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S512Detraz. Passing False gives the same result as the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property S512Detraz(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512DetrazColumn), dt760_138.S512DetrazColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' SPESE - Rate in cui è stata ripartita la detrazione d'imposta per l'acquisto o la costruzione dell'abitazione principale
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        ''' Il seguente campo può assumere i valori numerici compresi tra 0 e 9
        '''</remarks>
        '''</summary>
        Public Property S512RateAnn() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S512RateAnnColumn), dt760_138.S512RateAnnColumn.ColumnName)
            End Get
            Set(value As Short)
                ' This setter writes any Short as well. The 0 to 9 range is not checked here and
                ' has to be kept by the caller.
                SetField(Me(dt760_138.S512RateAnnColumn), value, dt760_138.S512RateAnnColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' SPESE - Rata
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S512RataN() As Short
            Get
                Return GetFieldShort(Me(dt760_138.S512RataNColumn), dt760_138.S512RataNColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_138.S512RataNColumn), value, dt760_138.S512RataNColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        ''' SPESE - Importo della rata
        '''<remarks>
        '''Campo di tipo numerico, da inizializzare a zero.
        '''</remarks>
        '''</summary>
        Public Property S512ImpRata() As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512ImpRataColumn), dt760_138.S512ImpRataColumn.ColumnName, False)
            End Get
            Set(value As Int64)
                SetField(Me(dt760_138.S512ImpRataColumn), value, dt760_138.S512ImpRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the flagged read of S512ImpRata. It reads the same column as the plain getter
        ''' and differs only by the flag.
        ''' </summary>
        Public ReadOnly Property S512ImpRata(bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_138.S512ImpRataColumn), dt760_138.S512ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' EURO
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S508_2A() As String
            Get
                ' This column is a string field, and this property only reads and writes it, with
                ' no check of the text.
                Return GetFieldString(Me(dt760_138.S508_2AColumn), dt760_138.S508_2AColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S508_2AColumn), value, dt760_138.S508_2AColumn.ColumnName)
            End Set
        End Property


        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S501NoConvRate() As String
            Get
                ' The seven NoConvRate properties, S501 to S507, are plain string accessors with
                ' no validation. Each reads and writes only bridator own column.
                Return GetFieldString(Me(dt760_138.S501NoConvRateColumn), dt760_138.S501NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S501NoConvRateColumn), value, dt760_138.S501NoConvRateColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S502NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_138.S502NoConvRateColumn), dt760_138.S502NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S502NoConvRateColumn), value, dt760_138.S502NoConvRateColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S503NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_138.S503NoConvRateColumn), dt760_138.S503NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S503NoConvRateColumn), value, dt760_138.S503NoConvRateColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S504NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_138.S504NoConvRateColumn), dt760_138.S504NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S504NoConvRateColumn), value, dt760_138.S504NoConvRateColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S505NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_138.S505NoConvRateColumn), dt760_138.S505NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S505NoConvRateColumn), value, dt760_138.S505NoConvRateColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S506NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_138.S506NoConvRateColumn), dt760_138.S506NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S506NoConvRateColumn), value, dt760_138.S506NoConvRateColumn.ColumnName)
            End Set
        End Property

        '''<summary>
        '''<remarks>
        '''Campo di tipo stringa
        '''</remarks>
        '''</summary>
        Public Property S507NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_138.S507NoConvRateColumn), dt760_138.S507NoConvRateColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_138.S507NoConvRateColumn), value, dt760_138.S507NoConvRateColumn.ColumnName)
            End Set
        End Property


    End Class
End Class
