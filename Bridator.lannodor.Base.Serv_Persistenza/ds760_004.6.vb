' Extends the _760_004Row class of the ds760_004 dataset with typed accessors for one row's amount
' and day-count columns. Each Int64 column gets a read/write property plus a read-only overload
' taking a bolNegative flag. The read/write property reads through GetFieldlong with the flag
' fixed to False and writes through SetField, while the overload forwards the caller's flag to the
' same GetFieldlong call. The two Int16 day-count columns use GetFieldShort and have no flagged
' form. Every accessor finds its cell through the matching column object on dt760_004 and passes
' that column's name along, and no accessor keeps state of its own.
Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_004
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_004Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        'Totale altri componenti positivi
        Public ReadOnly Property TotAltriCompPos(ByVal bolNegative As Boolean) As Int64
            Get
                ' Only the flagged read-only form exists for this column in this class, so every
                ' read here must choose a value for bolNegative, and nothing in this class writes
                ' the column.
                Return GetFieldlong(Me(dt760_004.TotAltriCompPosColumn), dt760_004.TotAltriCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Reddito d'impresa dell'art.3-2
        Public Property ReddArt32() As Int64
            Get
                ' Passing a literal False makes ReddArt32() and ReddArt32(False) identical calls
                ' to GetFieldlong, so the two forms always agree for the same stored cell.
                Return GetFieldlong(Me(dt760_004.ReddArt32Column), dt760_004.ReddArt32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' SetField receives the cell value, the new value and the column name together.
                ' Every setter in this class follows this same three-argument pattern.
                SetField(Me(dt760_004.ReddArt32Column), Value, dt760_004.ReddArt32Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by bridator parameter. True returns the amount with bridator sign
        ''' reversed, so a stored 1500 reads as -1500. False matches the plain getter.
        ''' </summary>
        Public ReadOnly Property ReddArt32(ByVal bolNegative As Boolean) As Int64
            Get
                ' Reads the same cell as the plain getter, and only the third argument differs,
                ' taken unchanged from the caller.
                Return GetFieldlong(Me(dt760_004.ReddArt32Column), dt760_004.ReddArt32Column.ColumnName, bolNegative)
            End Get
        End Property

        'Totale componenti positivi (da indicare negativamente)
        Public Property TotCompPos() As Int64
            Get
                ' The heading above says this total is to be shown negatively, yet the plain
                ' getter still passes False. Any sign handling the flag selects applies only when
                ' a caller uses the overload below with True.
                Return GetFieldlong(Me(dt760_004.TotCompPosColumn), dt760_004.TotCompPosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.TotCompPosColumn), Value, dt760_004.TotCompPosColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCompPos(ByVal bolNegative As Boolean) As Int64
            Get
                ' VB tells TotCompPos() and TotCompPos(flag) apart by argument count, so a
                ' read/write property and a read-only property can share one name here.
                Return GetFieldlong(Me(dt760_004.TotCompPosColumn), dt760_004.TotCompPosColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Esistenze iniziali art.92
        Public Property EsistInizialiArt92() As Int64
            Get
                ' The art.92 and art.93 opening stocks are stored in separate columns. Nothing in
                ' this row combines them, so any total is left to the caller.
                Return GetFieldlong(Me(dt760_004.EsistInizialiArt92Column), dt760_004.EsistInizialiArt92Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.EsistInizialiArt92Column), Value, dt760_004.EsistInizialiArt92Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same flagged read pattern as the other Int64 columns, with the column object and its
        ''' name taken from the same dt760_004 member so they cannot point at different columns.
        ''' </summary>
        Public ReadOnly Property EsistInizialiArt92(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.EsistInizialiArt92Column), dt760_004.EsistInizialiArt92Column.ColumnName, bolNegative)
            End Get
        End Property

        'Esistenze iniziali art.93 merci rimanenze
        Public Property EsistInizialiArt93() As Int64
            Get
                Return GetFieldlong(Me(dt760_004.EsistInizialiArt93Column), dt760_004.EsistInizialiArt93Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Writes only the art.93 column and leaves EsistInizialiArt92 untouched, even
                ' though both describe opening stocks.
                SetField(Me(dt760_004.EsistInizialiArt93Column), Value, dt760_004.EsistInizialiArt93Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EsistInizialiArt93(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.EsistInizialiArt93Column), dt760_004.EsistInizialiArt93Column.ColumnName, bolNegative)
            End Get
        End Property

        'Costi per acquisti di materie prime (art.70 c.4 e 6)
        Public Property CostiMatPrime() As Int64
            Get
                Return GetFieldlong(Me(dt760_004.CostiMatPrimeColumn), dt760_004.CostiMatPrimeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' With Option Strict Off, a Decimal or Double assigned here is converted
                ' implicitly to Int64 using banker's rounding. For example, 2.5 is stored as 2 and
                ' 3.5 as 4, so pass whole amounts to avoid silent rounding.
                SetField(Me(dt760_004.CostiMatPrimeColumn), Value, dt760_004.CostiMatPrimeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiMatPrime(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.CostiMatPrimeColumn), dt760_004.CostiMatPrimeColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Altre spese per prestazioni di lavoro dipendente
        Public Property AltreSpeseLavDip() As Int64
            Get
                Return GetFieldlong(Me(dt760_004.AltreSpeseLavDipColumn), dt760_004.AltreSpeseLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Assigning this part does not update TotSpeseLavDip. Each setter writes only its
                ' own column.
                SetField(Me(dt760_004.AltreSpeseLavDipColumn), Value, dt760_004.AltreSpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreSpeseLavDip(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.AltreSpeseLavDipColumn), dt760_004.AltreSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Compensi amministratori (art.95 c.5)
        Public Property CompAmmArt95c5() As Int64
            Get
                Return GetFieldlong(Me(dt760_004.CompAmmArt95c5Column), dt760_004.CompAmmArt95c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' The value is stored as given, and this setter applies no sign or range rule of
                ' its own.
                SetField(Me(dt760_004.CompAmmArt95c5Column), Value, dt760_004.CompAmmArt95c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompAmmArt95c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.CompAmmArt95c5Column), dt760_004.CompAmmArt95c5Column.ColumnName, bolNegative)
            End Get
        End Property

        'N°gg.d'ella durata in Italia
        Public Property NumGGIta() As Int16
            Get
                ' Day counts are Int16, and GetFieldShort takes no flag, so this column has no
                ' negative-reading overload.
                Return GetFieldShort(Me(dt760_004.NumGGItaColumn), dt760_004.NumGGItaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' With Option Strict Off, assigning an Integer or Long outside -32768..32767 still
                ' compiles, but the implicit conversion to Int16 throws an OverflowException at
                ' run time. For example, 40000 fails while 365 is accepted.
                SetField(Me(dt760_004.NumGGItaColumn), Value, dt760_004.NumGGItaColumn.ColumnName)
            End Set
        End Property

        'N° gg. Dell'estero
        Public Property NumGGEst() As Int16
            Get
                ' Stored independently of NumGGIta, so this row does not check that the Italian
                ' and foreign day counts fit any combined total.
                Return GetFieldShort(Me(dt760_004.NumGGEstColumn), dt760_004.NumGGEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_004.NumGGEstColumn), Value, dt760_004.NumGGEstColumn.ColumnName)
            End Set
        End Property

        'Spese di trasporto corrisposti (art.64 c.2 bis) (aggiunto dal 1.01.11)
        Public Property SpeTrasCorr() As Int64
            Get
                ' Read like every other Int64 amount. Rows that never had this column set still go
                ' through the same GetFieldlong call.
                Return GetFieldlong(Me(dt760_004.SpeTrasCorrColumn), dt760_004.SpeTrasCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.SpeTrasCorrColumn), Value, dt760_004.SpeTrasCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SpeTrasCorr(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.SpeTrasCorrColumn), dt760_004.SpeTrasCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Detrazione complessiva
        Public Property DedComplessiva() As Int64
            Get
                ' Stored as a single figure. This row does not derive it from the expense columns
                ' around it.
                Return GetFieldlong(Me(dt760_004.DedComplessivaColumn), dt760_004.DedComplessivaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.DedComplessivaColumn), Value, dt760_004.DedComplessivaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedComplessiva(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.DedComplessivaColumn), dt760_004.DedComplessivaColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Totale spese per lavoratori dipendenti e assimilati
        Public Property TotSpeseLavDip() As Int64
            Get
                ' Holds its own stored total. It is not computed from AltreSpeseLavDip or the G15
                ' columns, which each keep separate cells.
                Return GetFieldlong(Me(dt760_004.TotSpeseLavDipColumn), dt760_004.TotSpeseLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.TotSpeseLavDipColumn), Value, dt760_004.TotSpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotSpeseLavDip(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.TotSpeseLavDipColumn), dt760_004.TotSpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Totale spese per lavoratori dipendenti e assimilati da detrarre ai fini IRAP
        Public Property G15SpeLavDip() As Int64
            Get
                ' The G15 group is a total plus the parts G15DiCuiProf and G15CoCoCo, all held in
                ' independent columns read with the same False flag.
                Return GetFieldlong(Me(dt760_004.G15SpeLavDipColumn), dt760_004.G15SpeLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Nothing in this row checks this total against bridator parts, so lowering it can
                ' leave the parts larger than the total.
                SetField(Me(dt760_004.G15SpeLavDipColumn), Value, dt760_004.G15SpeLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15SpeLavDip(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.G15SpeLavDipColumn), dt760_004.G15SpeLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Di cui profosioni ECC 
        Public Property G15DiCuiProf() As Int64
            Get
                ' A "di cui" part of G15SpeLavDip, read from its own column rather than derived
                ' from the total.
                Return GetFieldlong(Me(dt760_004.G15DiCuiProfColumn), dt760_004.G15DiCuiProfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                ' Changing this part does not adjust G15SpeLavDip or G15CoCoCo.
                SetField(Me(dt760_004.G15DiCuiProfColumn), Value, dt760_004.G15DiCuiProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G15DiCuiProf(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.G15DiCuiProfColumn), dt760_004.G15DiCuiProfColumn.ColumnName, bolNegative)
            End Get
        End Property


        '15-ter Di cui collaborazioni co.co.co., a progetto, di prestazioni occasionali con ritenuta a titolo d’acconto
        Public Property G15CoCoCo() As Int64
            Get
                ' Second part of the G15 total. Like G15DiCuiProf, it is read without reference to
                ' the total or the other part.
                Return GetFieldlong(Me(dt760_004.G15CoCoCoColumn), dt760_004.G15CoCoCoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.G15CoCoCoColumn), Value, dt760_004.G15CoCoCoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the caller's flag, so G15CoCoCo(False) matches the plain getter for the same
        ''' stored cell.
        ''' </summary>
        Public ReadOnly Property G15CoCoCo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.G15CoCoCoColumn), dt760_004.G15CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Utili associati in partecipazione con apporto di solo lavoro
        Public Property UtiliAssociati() As Int64
            Get
                ' Read with False like the other plain getters, leaving sign choice to the flagged
                ' overload.
                Return GetFieldlong(Me(dt760_004.UtiliAssociatiColumn), dt760_004.UtiliAssociatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.UtiliAssociatiColumn), Value, dt760_004.UtiliAssociatiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiliAssociati(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.UtiliAssociatiColumn), dt760_004.UtiliAssociatiColumn.ColumnName, bolNegative)
            End Get
        End Property

        'quote di ammortamento
        Public Property QuoteAmmortamento() As Int64
            Get
                ' Depreciation is split between this column and BeniNoSupEuro516, and neither
                ' accessor reads the other.
                Return GetFieldlong(Me(dt760_004.QuoteAmmortamentoColumn), dt760_004.QuoteAmmortamentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.QuoteAmmortamentoColumn), Value, dt760_004.QuoteAmmortamentoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoteAmmortamento(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.QuoteAmmortamentoColumn), dt760_004.QuoteAmmortamentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        'Ammortamento sui  beni di costo unitario non supperiore a 516 euro
        Public Property BeniNoSupEuro516() As Int64
            Get
                ' The 516 euro threshold in the heading is not checked here. The setter stores
                ' whatever amount it is given.
                Return GetFieldlong(Me(dt760_004.BeniNoSupEuro516Column), dt760_004.BeniNoSupEuro516Column.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.BeniNoSupEuro516Column), Value, dt760_004.BeniNoSupEuro516Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property BeniNoSupEuro516(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_004.BeniNoSupEuro516Column), dt760_004.BeniNoSupEuro516Column.ColumnName, bolNegative)
            End Get
        End Property

        'Canoni di leasing finanziario D14
        Public Property CanoniLocFinanziaria() As Int64
            Get
                ' Read-only access to the same cell is also available through the flagged overload
                ' below.
                Return GetFieldlong(Me(dt760_004.CanoniLocFinanziariaColumn), dt760_004.CanoniLocFinanziariaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_004.CanoniLocFinanziariaColumn), Value, dt760_004.CanoniLocFinanziariaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CanoniLocFinanziaria(ByVal bolNegative As Boolean) As Int64
            Get
                ' Last accessor in the row. It follows the same column-object-plus-name call as
                ' every other amount in this class.
                Return GetFieldlong(Me(dt760_004.CanoniLocFinanziariaColumn), dt760_004.CanoniLocFinanziariaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
