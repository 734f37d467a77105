' Gives typed access to two fixed-width record layouts inside one partial dataset. The row type
' reads and writes fields of an X817 table: its getters turn the cast failure on DBNull into an
' empty value, and its setters store DBNull for an empty value and otherwise a string cut to a
' fixed width. The X818 table builds its columns in InitClass, with .NET types, text length limits
' and extended layout metadata, and keeps each column in a field. The parameterless constructor
' builds the columns; Clone and the DataTable-based constructor depend on InitVars to fill those
' fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X817ACFEntiRow
        Inherits DataRow

        ''' <summary>
        ''' Every property in this row type uses one pattern: the getter casts the stored field and
        ''' turns the InvalidCastException raised for DBNull into an empty default, and the setter
        ''' stores DBNull for that default and otherwise the value cut to a fixed width. So an empty
        ''' string that was written and a field never set both read back as the same empty string.
        ''' </summary>
        Public Property X817_CodFisF() As String
            Get
                Try
                    ' With Option Strict Off this CType is a runtime conversion; a DBNull field
                    ' cannot become a String and raises InvalidCastException, which the Catch
                    ' below turns into an empty string.
                    Return CType(Me(Me.dtX817ACFEnti.X817_CodFisFColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' VB string equality treats Nothing as equal to an empty string, so passing
                ' Nothing also clears the field to DBNull and never reaches Left.
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_CodFisFColumn) = System.Convert.DBNull
                Else
                    ' Left cuts the value to the 16-character layout width without error. A
                    ' 20-character input keeps bridator first 16 characters and silently loses the last
                    ' 4.
                    Me(Me.dtX817ACFEnti.X817_CodFisFColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same rules with a width of 40: a 45-character input keeps its first 40, while a
        ''' 12-character input is stored unchanged because Left never pads.
        ''' </summary>
        Public Property X817_Cognome() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_CognomeColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_CognomeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_CognomeColumn) = Left(Value, 40)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Width 18; longer input is cut silently and shorter input is stored as given.
        ''' </summary>
        Public Property X817_Nome() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_NomeColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_NomeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_NomeColumn) = Left(Value, 18)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Width 1: only the first character of any non-empty input is kept, so a 3-character value
        ''' stores just its first character.
        ''' </summary>
        Public Property X817_Sesso() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_SessoColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_SessoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_SessoColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Unlike the string properties, no width applies here; any date other than the minimum
        ''' Date is stored exactly as given.
        ''' </summary>
        Public Property X817_DatNas() As Date
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_DatNasColumn), Date)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Nothing for a Date is bridator minimum value, 1 January of year 1. That date is
                ' stored as DBNull, and a DBNull field reads back as the same minimum value.
                If (Value = Nothing) Then
                    Me(Me.dtX817ACFEnti.X817_DatNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_DatNasColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Width 4; a 6-character input keeps its first 4.
        ''' </summary>
        Public Property X817_CodComNas() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_CodComNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_CodComNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_CodComNasColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Width 28, with the same silent cut on longer input.
        ''' </summary>
        Public Property X817_ComNas() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_ComNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_ComNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_ComNasColumn) = Left(Value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Width 2; a 5-character input keeps its first 2.
        ''' </summary>
        Public Property X817_ProNas() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_ProNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_ProNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_ProNasColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Zero and missing cannot be told apart: writing 0 stores DBNull, and a DBNull field fails
        ''' the Decimal cast and reads back as 0. Negative and other non-zero amounts are stored as
        ''' given.
        ''' </summary>
        Public Property X817_ImpAcq() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_ImpAcqColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If (Value = 0) Then
                    Me(Me.dtX817ACFEnti.X817_ImpAcqColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_ImpAcqColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Width 3; longer input is cut silently.
        ''' </summary>
        Public Property X817_CodEst() As String
            Get
                Try
                    Return CType(Me(Me.dtX817ACFEnti.X817_CodEstColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX817ACFEnti.X817_CodEstColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817ACFEnti.X817_CodEstColumn) = Left(Value, 3)
                End If
            End Set
        End Property

    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()> _
    Partial Public Class X818RDEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds one of the table's columns, so the typed accessors below skip a lookup
        ''' by name. InitClass fills the fields as it creates the columns, and InitVars fills them
        ''' again from whatever column set the table already has.
        ''' </summary>
        Private dcX818_DB7602023TCO As DataColumn

        Private dcX818_FLAG As DataColumn

        Private dcX818_Chiave As DataColumn

        Private dcX818_CodFis As DataColumn

        Private dcX818_SubIns As DataColumn

        Private dcX818_IniPer As DataColumn

        Private dcX818_FinPer As DataColumn

        Private dcX818_Simulazione As DataColumn

        Private dcX818_TipoDich As DataColumn

        Private dcX818_RipCodif As DataColumn

        Private dcX818_DesAtNew As DataColumn

        Private dcX818_CodifNew As DataColumn

        Private dcX818_D10Agri As DataColumn

        Private dcX818_D10Prod As DataColumn

        Private dcX818_D10Forn As DataColumn

        Private dcX818_D10EnergiaRinnov As DataColumn

        Private dcX818_D10CommPiante As DataColumn

        Private dcX818_D10EnoOleo As DataColumn

        ''' <summary>
        ''' Builds the full column set through InitClass before the base-class values are set, so a
        ''' table made this way can take rows at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X818RDEnti")
            Me.InitClass()
            ' Both constructors give these inherited values the same empty and zero settings.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Uses only the name of the given table: no columns are copied or created here, and the
        ''' column fields stay Nothing until InitVars runs against columns added later.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Looks columns up by name, so each string must match the name used in InitClass. A
        ''' missing column leaves bridator field Nothing instead of raising an error.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcX818_DB7602023TCO = Me.Columns("X818_DB7602023TCO")
            Me.dcX818_FLAG = Me.Columns("X818_FLAG")
            Me.dcX818_Chiave = Me.Columns("X818_Chiave")
            Me.dcX818_CodFis = Me.Columns("X818_CodFis")
            Me.dcX818_SubIns = Me.Columns("X818_SubIns")
            Me.dcX818_IniPer = Me.Columns("X818_IniPer")
            Me.dcX818_FinPer = Me.Columns("X818_FinPer")
            Me.dcX818_Simulazione = Me.Columns("X818_Simulazione")
            Me.dcX818_TipoDich = Me.Columns("X818_TipoDich")
            Me.dcX818_RipCodif = Me.Columns("X818_RipCodif")
            Me.dcX818_DesAtNew = Me.Columns("X818_DesAtNew")
            Me.dcX818_CodifNew = Me.Columns("X818_CodifNew")
            Me.dcX818_D10Agri = Me.Columns("X818_D10Agri")
            Me.dcX818_D10Prod = Me.Columns("X818_D10Prod")
            Me.dcX818_D10Forn = Me.Columns("X818_D10Forn")
            Me.dcX818_D10EnergiaRinnov = Me.Columns("X818_D10EnergiaRinnov")
            Me.dcX818_D10CommPiante = Me.Columns("X818_D10CommPiante")
            Me.dcX818_D10EnoOleo = Me.Columns("X818_D10EnoOleo")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, which is also their order in Columns. Each column
        ''' gets its .NET type, a MaxLength if it is text, and five extended properties that
        ''' ExtTipoCampoOrg, ExtLenCampoOrg and ExtLenDec read back. For text columns ExtLenCampoOrg
        ''' equals MaxLength; X818_CodFis, for example, has 11 for both.
        ''' </summary>
        Private Sub InitClass()
            Me.dcX818_DB7602023TCO = New DataColumn("X818_DB7602023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX818_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX818_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX818_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RD ENTI (Contabilita')")
            ' The first column is text with no MaxLength and a layout length of 0, so DataTable
            ' puts no length limit on it.
            Me.Columns.Add(Me.dcX818_DB7602023TCO)
            Me.dcX818_FLAG = New DataColumn("X818_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes DataTable reject a longer value with an ArgumentException rather
            ' than cut it, so writing two characters here fails.
            Me.dcX818_FLAG.MaxLength = 1
            Me.dcX818_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX818_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX818_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(Me.dcX818_FLAG)
            Me.dcX818_Chiave = New DataColumn("X818_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX818_Chiave.MaxLength = 2
            Me.dcX818_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX818_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(Me.dcX818_Chiave)
            Me.dcX818_CodFis = New DataColumn("X818_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX818_CodFis.MaxLength = 11
            Me.dcX818_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX818_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(Me.dcX818_CodFis)
            Me.dcX818_SubIns = New DataColumn("X818_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX818_SubIns.MaxLength = 1
            Me.dcX818_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX818_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(Me.dcX818_SubIns)
            ' The date columns carry a layout length of 8 only as metadata; MaxLength restricts
            ' only text columns, so none is set.
            Me.dcX818_IniPer = New DataColumn("X818_IniPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.dcX818_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX818_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX818_IniPer)
            Me.dcX818_FinPer = New DataColumn("X818_FinPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            Me.dcX818_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX818_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX818_FinPer)
            Me.dcX818_Simulazione = New DataColumn("X818_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' This default gives new rows False rather than DBNull, so a fresh row already holds a
            ' Boolean in this column.
            Me.dcX818_Simulazione.DefaultValue = False
            Me.dcX818_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX818_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX818_Simulazione)
            ' A text column whose layout type code is 2, the code the date and amount columns use,
            ' while its MaxLength stays 1.
            Me.dcX818_TipoDich = New DataColumn("X818_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX818_TipoDich.MaxLength = 1
            Me.dcX818_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX818_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX818_TipoDich)
            Me.dcX818_RipCodif = New DataColumn("X818_RipCodif", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' Same False default as X818_Simulazione, for the same reason.
            Me.dcX818_RipCodif.DefaultValue = False
            Me.dcX818_RipCodif.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_RipCodif.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX818_RipCodif.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_RipCodif.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_RipCodif.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrare con X per rip. Descrizione")
            Me.Columns.Add(Me.dcX818_RipCodif)
            Me.dcX818_DesAtNew = New DataColumn("X818_DesAtNew", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At 46 this is the longest text limit in the layout; longer values are rejected by
            ' DataTable, because nothing in this class cuts them first.
            Me.dcX818_DesAtNew.MaxLength = 46
            Me.dcX818_DesAtNew.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_DesAtNew.ExtendedProperties.Add("ExtLenCampoOrg", 46)
            Me.dcX818_DesAtNew.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_DesAtNew.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_DesAtNew.ExtendedProperties.Add("ExtDescrizioneOrg", "RD1  Descrizione attivita'")
            Me.Columns.Add(Me.dcX818_DesAtNew)
            Me.dcX818_CodifNew = New DataColumn("X818_CodifNew", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcX818_CodifNew.MaxLength = 6
            Me.dcX818_CodifNew.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX818_CodifNew.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            Me.dcX818_CodifNew.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_CodifNew.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_CodifNew.ExtendedProperties.Add("ExtDescrizioneOrg", "RD1  Codice attivita'")
            Me.Columns.Add(Me.dcX818_CodifNew)
            ' The six amount columns from here to the end of InitClass share one shape: Decimal,
            ' layout length 12 and ExtLenDec 2, with no MaxLength because it restricts only text.
            Me.dcX818_D10Agri = New DataColumn("X818_D10Agri", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX818_D10Agri.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_D10Agri.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX818_D10Agri.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_D10Agri.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_D10Agri.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Agriturismo")
            Me.Columns.Add(Me.dcX818_D10Agri)
            Me.dcX818_D10Prod = New DataColumn("X818_D10Prod", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX818_D10Prod.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_D10Prod.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX818_D10Prod.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_D10Prod.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_D10Prod.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Produzione di beni")
            Me.Columns.Add(Me.dcX818_D10Prod)
            Me.dcX818_D10Forn = New DataColumn("X818_D10Forn", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX818_D10Forn.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_D10Forn.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX818_D10Forn.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_D10Forn.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_D10Forn.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Fornitura di servizi")
            Me.Columns.Add(Me.dcX818_D10Forn)
            Me.dcX818_D10EnergiaRinnov = New DataColumn("X818_D10EnergiaRinnov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX818_D10EnergiaRinnov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_D10EnergiaRinnov.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX818_D10EnergiaRinnov.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_D10EnergiaRinnov.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_D10EnergiaRinnov.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Energia da fonti rinnovabili")
            Me.Columns.Add(Me.dcX818_D10EnergiaRinnov)
            Me.dcX818_D10CommPiante = New DataColumn("X818_D10CommPiante", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX818_D10CommPiante.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_D10CommPiante.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX818_D10CommPiante.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_D10CommPiante.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_D10CommPiante.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Commercio di piante")
            Me.Columns.Add(Me.dcX818_D10CommPiante)
            Me.dcX818_D10EnoOleo = New DataColumn("X818_D10EnoOleo", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.dcX818_D10EnoOleo.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX818_D10EnoOleo.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX818_D10EnoOleo.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX818_D10EnoOleo.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX818_D10EnoOleo.ExtendedProperties.Add("ExtDescrizioneOrg", "RD10 Enoturismo/Oleoturismo")
            Me.Columns.Add(Me.dcX818_D10EnoOleo)
        End Sub

        ''' <summary>
        ''' Each accessor returns its cached field. On a table made by the DataTable-based
        ''' constructor, the field is Nothing until InitVars has run.
        ''' </summary>
        Public ReadOnly Property X818_DB7602023TCOColumn() As DataColumn
            Get
                Return Me.dcX818_DB7602023TCO
            End Get
        End Property

        Public ReadOnly Property X818_FLAGColumn() As DataColumn
            Get
                Return Me.dcX818_FLAG
            End Get
        End Property

        Public ReadOnly Property X818_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX818_Chiave
            End Get
        End Property

        Public ReadOnly Property X818_CodFisColumn() As DataColumn
            Get
                Return Me.dcX818_CodFis
            End Get
        End Property

        Public ReadOnly Property X818_SubInsColumn() As DataColumn
            Get
                Return Me.dcX818_SubIns
            End Get
        End Property

        Public ReadOnly Property X818_IniPerColumn() As DataColumn
            Get
                Return Me.dcX818_IniPer
            End Get
        End Property

        Public ReadOnly Property X818_FinPerColumn() As DataColumn
            Get
                Return Me.dcX818_FinPer
            End Get
        End Property

        Public ReadOnly Property X818_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX818_Simulazione
            End Get
        End Property

        Public ReadOnly Property X818_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX818_TipoDich
            End Get
        End Property

        Public ReadOnly Property X818_RipCodifColumn() As DataColumn
            Get
                Return Me.dcX818_RipCodif
            End Get
        End Property

        Public ReadOnly Property X818_DesAtNewColumn() As DataColumn
            Get
                Return Me.dcX818_DesAtNew
            End Get
        End Property

        Public ReadOnly Property X818_CodifNewColumn() As DataColumn
            Get
                Return Me.dcX818_CodifNew
            End Get
        End Property

        Public ReadOnly Property X818_D10AgriColumn() As DataColumn
            Get
                Return Me.dcX818_D10Agri
            End Get
        End Property

        Public ReadOnly Property X818_D10ProdColumn() As DataColumn
            Get
                Return Me.dcX818_D10Prod
            End Get
        End Property

        Public ReadOnly Property X818_D10FornColumn() As DataColumn
            Get
                Return Me.dcX818_D10Forn
            End Get
        End Property

        Public ReadOnly Property X818_D10EnergiaRinnovColumn() As DataColumn
            Get
                Return Me.dcX818_D10EnergiaRinnov
            End Get
        End Property

        Public ReadOnly Property X818_D10CommPianteColumn() As DataColumn
            Get
                Return Me.dcX818_D10CommPiante
            End Get
        End Property

        Public ReadOnly Property X818_D10EnoOleoColumn() As DataColumn
            Get
                Return Me.dcX818_D10EnoOleo
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted whose changes have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws IndexOutOfRangeException when index is outside 0 to Count minus 1. The cast holds
        ''' because NewRowFromBuilder creates each row the table makes as an X818RDEntiRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X818RDEntiRow
            Get
                Return CType(Me.Rows(index), X818RDEntiRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' InitVars rebinds the copy's column fields by name, so bridator accessors return the
            ' copy's own columns and not those of the source table.
            Dim cln As X818RDEntiDataTable = CType(MyBase.Clone, X818RDEntiDataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function NewX818RDEntiRow() As X818RDEntiRow
            ' NewRow calls the overridden NewRowFromBuilder, so the cast succeeds. The new row has
            ' the table's schema and column defaults but is not in Rows until AddX818RDEntiRow
            ' adds it.
            Return CType(Me.NewRow, X818RDEntiRow)
        End Function

        Public Sub RemoveX818RDEntiRow(ByVal row As X818RDEntiRow)
            ' Rows.Remove takes the row out of the collection at once, unlike DataRow.Delete,
            ' which only marks it Deleted until changes are accepted.
            Me.Rows.Remove(row)
        End Sub

        Public Sub AddX818RDEntiRow(ByVal row As X818RDEntiRow)
            ' Rows.Add raises an ArgumentException if the row already belongs to this table or to
            ' another one.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each yields each row as Object, and the caller must cast it
            ' to X818RDEntiRow.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Hooks row creation so that the rows this table creates are X818RDEntiRow instances,
            ' which the casts in Item and NewX818RDEntiRow rely on.
            Return New X818RDEntiRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it creates arrays of rows, so those arrays can be cast
            ' to arrays of X818RDEntiRow.
            Return GetType(X818RDEntiRow)
        End Function

        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Works on any DataColumn. A column without the key gives Nothing from
                ' ExtendedProperties, which converts to 0 instead of raising; a value that cannot
                ' convert to Integer raises InvalidCastException.
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Returns the layout length set in InitClass, for example 11 for X818_CodFisColumn
                ' and 12 for each D10 amount column.
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' Every column built in InitClass stores 2 here, the text, date and Boolean
                ' columns included.
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

    End Class

End Class
