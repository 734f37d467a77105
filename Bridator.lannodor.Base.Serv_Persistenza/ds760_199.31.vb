Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        '''<summary>
        ''' S135RisUti2007_c3: S135: RisUti2007    Come          Totale 31-12-2007 generale classi 1-14  -Colonna 3    Operazioni chirurgiche classi 9 e 10 con DRG non indicati come chirurgici - Ricoveri ordinari per acuti
        '''</summary>
        Public Property S135RisUti2007_c3() As Long
            Get
                ' The parameterless read always passes False, so it never applies the
                ' negative-value option. Callers that need that option must use the Boolean
                ' overload of the same property.
                Return MyBase.GetFieldlong(Me(dt760_199.S135RisUti2007_c3Column), dt760_199.S135RisUti2007_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No setter takes bolNegative, so every write goes through this one, whatever
                ' option the value is later read with. The column and the name passed with it come
                ' from the same column object. When copying this block, change both, or SetField
                ' gets a value and a name from different columns.
                MyBase.SetField(Me(dt760_199.S135RisUti2007_c3Column), Value, dt760_199.S135RisUti2007_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares the property name and is told apart only by bridator Boolean argument.
        ''' It is ReadOnly. It must use the same column as the parameterless property above, or the
        ''' two reads of one field will disagree.
        ''' </summary>
        Public ReadOnly Property S135RisUti2007_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Calling this with False gives the same result as the parameterless getter.
                Return MyBase.GetFieldlong(Me(dt760_199.S135RisUti2007_c3Column), dt760_199.S135RisUti2007_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S135RisUti2007_c4: S135: RisUti2007    Come          Totale 31-12-2007 generale classi 1-14  - Colonna 4      Operazioni chirurgiche classi 9 e 10 con DRG non indicati come chirurgici - Ricoveri diurni per acuti
        '''</summary>
        Public Property S135RisUti2007_c4() As Long
            Get
                ' S135 carries only columns 3 and 4 in this row. There is no c1 or c2 property for
                ' it.
                Return MyBase.GetFieldlong(Me(dt760_199.S135RisUti2007_c4Column), dt760_199.S135RisUti2007_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S135RisUti2007_c4Column), Value, dt760_199.S135RisUti2007_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S135RisUti2007_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S135RisUti2007_c4Column), dt760_199.S135RisUti2007_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136RisUti2016_c1: S136: RisUti2016   Riportare da : RisUti2019 Colonna 1    1.	Ricoveri ordinari per acuti
        '''</summary>
        Public Property S136RisUti2016_c1() As Long
            Get
                ' S136, S136A and S136B each carry columns 1, 3 and 4, with no column 2. The
                ' suffix follows the column number in the summary, not a running count.
                Return MyBase.GetFieldlong(Me(dt760_199.S136RisUti2016_c1Column), dt760_199.S136RisUti2016_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136RisUti2016_c1Column), Value, dt760_199.S136RisUti2016_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136RisUti2016_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136RisUti2016_c1Column), dt760_199.S136RisUti2016_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136RisUti2016_c3: S136: RisUti2016   Riportare da : RisUti2019 Colonna 3    2.	Ricoveri diurni per acuti
        '''</summary>
        Public Property S136RisUti2016_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136RisUti2016_c3Column), dt760_199.S136RisUti2016_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136RisUti2016_c3Column), Value, dt760_199.S136RisUti2016_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136RisUti2016_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136RisUti2016_c3Column), dt760_199.S136RisUti2016_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136RisUti2016_c4: S136: RisUti2016   Riportare da : RisUti2019 Colonna 4    97.	Riabilitazione e lungodegenza post acuzie
        '''</summary>
        Public Property S136RisUti2016_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136RisUti2016_c4Column), dt760_199.S136RisUti2016_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136RisUti2016_c4Column), Value, dt760_199.S136RisUti2016_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136RisUti2016_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136RisUti2016_c4Column), dt760_199.S136RisUti2016_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136ARisUti2017_c1: S136 A: RisUti2017  Riportare da : RisUti2019 Colonna 1    1.	Ricoveri ordinari per acuti
        '''</summary>
        Public Property S136ARisUti2017_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136ARisUti2017_c1Column), dt760_199.S136ARisUti2017_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136ARisUti2017_c1Column), Value, dt760_199.S136ARisUti2017_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136ARisUti2017_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136ARisUti2017_c1Column), dt760_199.S136ARisUti2017_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136ARisUti2017_c3: S136 A: RisUti2017  Riportare da : RisUti2019 Colonna 3    2.	Ricoveri diurni per acuti
        '''</summary>
        Public Property S136ARisUti2017_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136ARisUti2017_c3Column), dt760_199.S136ARisUti2017_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136ARisUti2017_c3Column), Value, dt760_199.S136ARisUti2017_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136ARisUti2017_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136ARisUti2017_c3Column), dt760_199.S136ARisUti2017_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136ARisUti2017_c4: S136 A: RisUti2017  Riportare da : RisUti2019 Colonna 4 97.	Riabilitazione e lungodegenza post acuzie
        '''</summary>
        Public Property S136ARisUti2017_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136ARisUti2017_c4Column), dt760_199.S136ARisUti2017_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136ARisUti2017_c4Column), Value, dt760_199.S136ARisUti2017_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136ARisUti2017_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136ARisUti2017_c4Column), dt760_199.S136ARisUti2017_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136BRisUti2019_c1: S136 B: RisUti2019   Vedi Specifiche Informative    1.	Ricoveri ordinari per acuti
        '''</summary>
        Public Property S136BRisUti2019_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136BRisUti2019_c1Column), dt760_199.S136BRisUti2019_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136BRisUti2019_c1Column), Value, dt760_199.S136BRisUti2019_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136BRisUti2019_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136BRisUti2019_c1Column), dt760_199.S136BRisUti2019_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136BRisUti2019_c3: S136 B: RisUti2019   Vedi Specifiche Informative    2.	Ricoveri diurni per acuti
        '''</summary>
        Public Property S136BRisUti2019_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136BRisUti2019_c3Column), dt760_199.S136BRisUti2019_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136BRisUti2019_c3Column), Value, dt760_199.S136BRisUti2019_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136BRisUti2019_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136BRisUti2019_c3Column), dt760_199.S136BRisUti2019_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S136BRisUti2019_c4: S136 B: RisUti2019   Vedi Specifiche Informative    97.	Riabilitazione e lungodegenza post acuzie  
        '''</summary>
        Public Property S136BRisUti2019_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136BRisUti2019_c4Column), dt760_199.S136BRisUti2019_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S136BRisUti2019_c4Column), Value, dt760_199.S136BRisUti2019_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S136BRisUti2019_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S136BRisUti2019_c4Column), dt760_199.S136BRisUti2019_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S137RisUtiAnteSIIQc1: S137: RisUti Ante SIIQ Come             Situazione al 31/12/2018, ripartita per classe e specialiuniti medico chirurgiche Codice ASL/OS/AO/PO  Codice Struttura (n.indicare 0 per IRCCS Pubblici e Ospedali Classificati):  Colonna 1    1.	Ricoveri ordinari per acuti
        '''</summary>
        Public Property S137RisUtiAnteSIIQc1() As Long
            Get
                ' Unlike the other sections, the S137 property names have no underscore before the
                ' column suffix (c1, not _c1). Code that builds these names as strings must match
                ' them as written.
                Return MyBase.GetFieldlong(Me(dt760_199.S137RisUtiAnteSIIQc1Column), dt760_199.S137RisUtiAnteSIIQc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S137RisUtiAnteSIIQc1Column), Value, dt760_199.S137RisUtiAnteSIIQc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S137RisUtiAnteSIIQc1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S137RisUtiAnteSIIQc1Column), dt760_199.S137RisUtiAnteSIIQc1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S137RisUtiAnteSIIQc3: S137: RisUti Ante SIIQ Come             Situazione al 31/12/2018, ripartita per classe e specialiuniti medico chirurgiche Codice ASL/OS/AO/PO  Codice Struttura (n.indicare 0 per IRCCS Pubblici e Ospedali Classificati):   Colonna 3    2.	Ricoveri diurni per acuti
        '''</summary>
        Public Property S137RisUtiAnteSIIQc3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S137RisUtiAnteSIIQc3Column), dt760_199.S137RisUtiAnteSIIQc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S137RisUtiAnteSIIQc3Column), Value, dt760_199.S137RisUtiAnteSIIQc3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S137RisUtiAnteSIIQc3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S137RisUtiAnteSIIQc3Column), dt760_199.S137RisUtiAnteSIIQc3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S137RisUtiAnteSIIQc4: S137: RisUti Ante SIIQ Come             Situazione al 31/12/2018, ripartita per classe e specialiuniti medico chirurgiche Codice ASL/OS/AO/PO  Codice Struttura (n.indicare 0 per IRCCS Pubblici e Ospedali Classificati):  Colonna 4    97.	Riabilitazione e lungodegenza post acuzie
        '''</summary>
        Public Property S137RisUtiAnteSIIQc4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S137RisUtiAnteSIIQc4Column), dt760_199.S137RisUtiAnteSIIQc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S137RisUtiAnteSIIQc4Column), Value, dt760_199.S137RisUtiAnteSIIQc4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S137RisUtiAnteSIIQc4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S137RisUtiAnteSIIQc4Column), dt760_199.S137RisUtiAnteSIIQc4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S138RisUtiSIIQ_c1: S138: RisUti SIIQ           Come S65    Riportare da Scheda S65 Situazione al 31/12/2019, ripartita per classe e specialiuniti medico chirurgiche  Colonna 1  1.	Ricoveri ordinari per acuti
        '''</summary>
        Public Property S138RisUtiSIIQ_c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c1Column), dt760_199.S138RisUtiSIIQ_c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S138RisUtiSIIQ_c1Column), Value, dt760_199.S138RisUtiSIIQ_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S138RisUtiSIIQ_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c1Column), dt760_199.S138RisUtiSIIQ_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S138RisUtiSIIQ_c2: S138: RisUti SIIQ           Come S65    Riportare da Scheda S65 Situazione al 31/12/2019, ripartita per classe e specialiuniti medico chirurgiche Colonna 2    2Ricoveri diurni ordinari e anestesia e rianimazione
        '''</summary>
        Public Property S138RisUtiSIIQ_c2() As Long
            Get
                ' S138 is the only section in this row with a column 2 property.
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c2Column), dt760_199.S138RisUtiSIIQ_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S138RisUtiSIIQ_c2Column), Value, dt760_199.S138RisUtiSIIQ_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S138RisUtiSIIQ_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c2Column), dt760_199.S138RisUtiSIIQ_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S138RisUtiSIIQ_c3: S138: RisUti SIIQ           Come S65    Riportare da Scheda S65 Situazione al 31/12/2019, ripartita per classe e specialiuniti medico chirurgiche  Colonna 3  3.	Ricoveri diurni per acuti
        '''</summary>
        Public Property S138RisUtiSIIQ_c3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c3Column), dt760_199.S138RisUtiSIIQ_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S138RisUtiSIIQ_c3Column), Value, dt760_199.S138RisUtiSIIQ_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S138RisUtiSIIQ_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c3Column), dt760_199.S138RisUtiSIIQ_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>
        ''' S138RisUtiSIIQ_c4: S138: RisUti SIIQ           Come  S65   Riportare da Scheda S65 Situazione al 31/12/2019, ripartita per classe e specialiuniti medico chirurgiche Colonna 4    97.	Riabilitazione e lungodegenza post acuzie
        '''</summary>
        Public Property S138RisUtiSIIQ_c4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c4Column), dt760_199.S138RisUtiSIIQ_c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dt760_199.S138RisUtiSIIQ_c4Column), Value, dt760_199.S138RisUtiSIIQ_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S138RisUtiSIIQ_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S138RisUtiSIIQ_c4Column), dt760_199.S138RisUtiSIIQ_c4Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
