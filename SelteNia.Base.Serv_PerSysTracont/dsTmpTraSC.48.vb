Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlTypes
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

#Region " Definizione della classe DataRow - X815ACFSocRow "
    Partial Public Class X815ACFSocRow
        Inherits DataRow

        ''' <summary>
        ''' Every property here follows one pattern. The getter turns a DBNull cell into a default
        ''' value: "", New Date(0) or 0. The setter turns that same default back into DBNull and
        ''' cuts text to the field length.
        ''' </summary>
        Public Property X815_CodFisF() As String
            Get
                ' A DBNull cell cannot be cast to String and raises InvalidCastException, which is
                ' turned into "" here. Any other exception, such as reading a deleted row, still
                ' propagates.
                Try
                    Return CType(Me(dtX815ACFSoc.X815_CodFisFColumn), String)
                Catch e As InvalidCastException
                    ' "" is also the setter's marker for null, so reading a null code and
                    ' assigning the result straight back writes DBNull again, not an empty string.
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic a Nothing string also compares equal to "", so both Nothing and
                ' an empty string are stored as DBNull. A string of spaces is not empty and is
                ' kept as text.
                If Value = "" Then
                    ' The cell then holds DBNull rather than text, and the next read of this
                    ' property goes through the InvalidCastException branch and returns "".
                    Me(dtX815ACFSoc.X815_CodFisFColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most the first 16 characters and returns shorter text
                    ' unchanged: a 20-character value loses bridator last 4.
                    Me(dtX815ACFSoc.X815_CodFisFColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Surnames are cut to 40 characters before they are stored: a 45-character surname keeps
        ''' its first 40 and the last 5 are dropped without any error.
        ''' </summary>
        Public Property X815_Cognome() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_CognomeColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Nothing and "" both take this branch, so clearing the surname with either value
                ' leaves the same DBNull cell.
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_CognomeColumn) = System.Convert.DBNull
                Else
                    Me(dtX815ACFSoc.X815_CognomeColumn) = Left(Value, 40)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The first name is limited to 18 characters, far fewer than the 40 allowed for the
        ''' surname: a 25-character first name is stored as its first 18 characters.
        ''' </summary>
        Public Property X815_Nome() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_NomeColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_NomeColumn) = System.Convert.DBNull
                Else
                    Me(dtX815ACFSoc.X815_NomeColumn) = Left(Value, 18)
                End If
            End Set
        End Property

        ''' <summary>
        ''' A value such as "Xyz" is stored as "X". The character itself is not checked, so whatever
        ''' comes first in the value is kept.
        ''' </summary>
        Public Property X815_Sesso() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_SessoColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_SessoColumn) = System.Convert.DBNull
                Else
                    ' Only the first character of the value is stored.
                    Me(dtX815ACFSoc.X815_SessoColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X815_DatNas() As Date
            Get
                Try
                    ' A null birth date reads as New Date(0), the same value the setter treats as
                    ' "no date", so reading a null date and writing it back keeps it null.
                    Return CType(Me(dtX815ACFSoc.X815_DatNasColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                ' New Date(0) is DateTime.MinValue, midnight on 1 January of year 1. It means "no
                ' date" and is written as DBNull, so that exact value can never be stored.
                If Value = New Date(0) Then
                    Me(dtX815ACFSoc.X815_DatNasColumn) = System.Convert.DBNull
                Else
                    ' Any other date is stored exactly as passed, including its time of day.
                    ' Nothing here strips the time part.
                    Me(dtX815ACFSoc.X815_DatNasColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Cut to 4 characters, the same width as the X816_AC2_CodCom column defined further down.
        ''' </summary>
        Public Property X815_CodComNas() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_CodComNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_CodComNasColumn) = System.Convert.DBNull
                Else
                    Me(dtX815ACFSoc.X815_CodComNasColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Cut to 28 characters. X816_AC2_Comune below allows only 24, so a 26-character value
        ''' accepted here would be rejected there with an ArgumentException if it were copied across
        ''' unchanged.
        ''' </summary>
        Public Property X815_ComNas() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_ComNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_ComNasColumn) = System.Convert.DBNull
                Else
                    Me(dtX815ACFSoc.X815_ComNasColumn) = Left(Value, 28)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Cut to 2 characters: "ABCD" is stored as "AB". X816_AC3_AccCodPro below has the same
        ''' width of 2.
        ''' </summary>
        Public Property X815_ProNas() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_ProNasColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_ProNasColumn) = System.Convert.DBNull
                Else
                    Me(dtX815ACFSoc.X815_ProNasColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X815_ImpAcq() As Decimal
            Get
                Try
                    ' The cast fails only for DBNull, which the setter writes for zero. A real
                    ' amount is returned unchanged, with its scale.
                    Return CType(Me(dtX815ACFSoc.X815_ImpAcqColumn), Decimal)
                Catch e As InvalidCastException
                    ' New Decimal() is 0, the same value the setter turns into DBNull, so reading
                    ' a null amount and writing it back keeps it null.
                    Return New Decimal()
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull, so an explicit amount of 0 and an absent amount look
                ' the same afterwards. Both read back as 0 and both are kept as null.
                If Value = New Decimal() Then
                    Me(dtX815ACFSoc.X815_ImpAcqColumn) = System.Convert.DBNull
                Else
                    ' Only a value equal to zero is turned into DBNull. 0.00 compares equal to New
                    ' Decimal() and is nulled too, while -0.01 or 0.5 is stored as given.
                    Me(dtX815ACFSoc.X815_ImpAcqColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Cut to 3 characters: a 5-character code keeps only its first 3.
        ''' </summary>
        Public Property X815_CodEst() As String
            Get
                Try
                    Return CType(Me(dtX815ACFSoc.X815_CodEstColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX815ACFSoc.X815_CodEstColumn) = System.Convert.DBNull
                Else
                    Me(dtX815ACFSoc.X815_CodEstColumn) = Left(Value, 3)
                End If
            End Set
        End Property

    End Class
#End Region

#Region " Definizione della classe DataTable - X816ACPEntiDataTable "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X816ACPEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds one column of this table so that it does not have to be looked up by
        ''' name again. InitClass sets all of them in the parameterless constructor, and InitVars
        ''' rebinds them by name for a table built by the other constructor.
        ''' </summary>
        Private dcX816_DB7602023TCO As DataColumn
        Private dcX816_FLAG As DataColumn
        Private dcX816_Chiave As DataColumn
        Private dcX816_CodFis As DataColumn
        Private dcX816_SubIns As DataColumn
        Private dcX816_IniPer As DataColumn
        Private dcX816_FinPer As DataColumn
        Private dcX816_Simulazione As DataColumn
        Private dcX816_TipoDich As DataColumn
        Private dcX816_CodFisC As DataColumn
        Private dcX816_Denominazione As DataColumn
        Private dcX816_AC2_CodCom As DataColumn
        Private dcX816_AC2_Comune As DataColumn
        Private dcX816_AC2_TerUrb As DataColumn
        Private dcX816_AC2_UrbCom As DataColumn
        Private dcX816_AC2_Foglio As DataColumn
        Private dcX816_AC2_PartC1 As DataColumn
        Private dcX816_AC2_PartC2 As DataColumn
        Private dcX816_AC2_SubAlt As DataColumn
        Private dcX816_AC3_AccData As DataColumn
        Private dcX816_AC3_AccNum As DataColumn
        Private dcX816_AC3_AccCodPro As DataColumn


        ''' <summary>
        ''' Builds the full column set itself. InitClass assigns every column field as it creates
        ''' the column, so InitVars is not needed after this constructor.
        ''' </summary>
        Friend Sub New()
            ' The fixed name "X816ACPEnti" is passed to the base constructor. The parameterless
            ' path always names the table this way, while the other constructor copies the name
            ' from its argument.
            MyBase.New("X816ACPEnti")
            ' InitClass runs here, before any column field is read. Until it finishes, the fields
            ' are Nothing and the table has no columns.
            InitClass()

            ' Both constructors set these two inherited members to the same empty string and zero
            ' after base construction. Nothing in this class changes them afterwards.
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Only the table name is taken from the source table and no columns are added here. The
        ''' column fields stay Nothing until columns with matching names exist and InitVars is
        ''' called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' table.TableName is read before anything else, so passing Nothing raises a
            ' NullReferenceException and no table is created.
            MyBase.New(table.TableName)

            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Rebinds each field to the column of the same name. The DataColumnCollection indexer
        ''' returns Nothing for an unknown name, so these strings must match the names used in
        ''' InitClass exactly, or the field is left Nothing without any error.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is independent of the others, so their order does not matter. A field
            ' whose column is missing stays Nothing and fails only when it is first used.
            dcX816_DB7602023TCO = MyBase.Columns("X816_DB7602023TCO")
            dcX816_FLAG = MyBase.Columns("X816_FLAG")
            dcX816_Chiave = MyBase.Columns("X816_Chiave")
            dcX816_CodFis = MyBase.Columns("X816_CodFis")
            dcX816_SubIns = MyBase.Columns("X816_SubIns")
            dcX816_IniPer = MyBase.Columns("X816_IniPer")
            dcX816_FinPer = MyBase.Columns("X816_FinPer")
            dcX816_Simulazione = MyBase.Columns("X816_Simulazione")
            dcX816_TipoDich = MyBase.Columns("X816_TipoDich")
            dcX816_CodFisC = MyBase.Columns("X816_CodFisC")
            dcX816_Denominazione = MyBase.Columns("X816_Denominazione")
            dcX816_AC2_CodCom = MyBase.Columns("X816_AC2_CodCom")
            dcX816_AC2_Comune = MyBase.Columns("X816_AC2_Comune")
            dcX816_AC2_TerUrb = MyBase.Columns("X816_AC2_TerUrb")
            dcX816_AC2_UrbCom = MyBase.Columns("X816_AC2_UrbCom")
            dcX816_AC2_Foglio = MyBase.Columns("X816_AC2_Foglio")
            dcX816_AC2_PartC1 = MyBase.Columns("X816_AC2_PartC1")
            dcX816_AC2_PartC2 = MyBase.Columns("X816_AC2_PartC2")
            dcX816_AC2_SubAlt = MyBase.Columns("X816_AC2_SubAlt")
            dcX816_AC3_AccData = MyBase.Columns("X816_AC3_AccData")
            dcX816_AC3_AccNum = MyBase.Columns("X816_AC3_AccNum")
            ' The 22 lookups match the 22 fields one to one. A new column needs a field, a line
            ' here and a block in InitClass, or one of the two construction paths leaves it
            ' unbound.
            dcX816_AC3_AccCodPro = MyBase.Columns("X816_AC3_AccCodPro")
        End Sub

        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinal positions in the table. For
        ''' string columns MaxLength equals ExtLenCampoOrg. DataColumn rejects a longer string with
        ''' an ArgumentException instead of cutting it, so text must be trimmed before it is
        ''' assigned.
        ''' </summary>
        Private Sub InitClass()
            ' No MaxLength is set, so this string column keeps the default of -1 and accepts text
            ' of any length.
            dcX816_DB7602023TCO = New DataColumn("X816_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ExtendedProperties is a Hashtable-based PropertyCollection. Add raises an
            ' ArgumentException for a key that already exists, so these blocks can run only once
            ' for each new column object.
            dcX816_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            ' An ExtLenCampoOrg of 0 goes with the missing MaxLength above. It is the only column
            ' here with this value.
            dcX816_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 and ExtTipoValidita is 0 on every column in this table, string, date,
            ' decimal and boolean alike.
            dcX816_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO AC ENTI (Contabilita')")
            ' Columns.Add raises a DuplicateNameException when a column of the same name is
            ' already present, so InitClass must not be run on a table that already holds these
            ' columns.
            MyBase.Columns.Add(dcX816_DB7602023TCO)

            dcX816_FLAG = New DataColumn("X816_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A one-character limit: assigning "AB" raises an ArgumentException, while "A" and
            ' DBNull are both accepted.
            dcX816_FLAG.MaxLength = 1
            dcX816_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX816_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX816_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            MyBase.Columns.Add(dcX816_FLAG)

            dcX816_Chiave = New DataColumn("X816_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters at most. A longer key is rejected, not shortened, because no trimming
            ' is done anywhere in this table class.
            dcX816_Chiave.MaxLength = 2
            dcX816_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX816_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(dcX816_Chiave)

            dcX816_CodFis = New DataColumn("X816_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The limit is 11 characters here but 16 for X816_CodFisC, so a value that fits that
            ' column can be rejected by this one.
            dcX816_CodFis.MaxLength = 11
            dcX816_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX816_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(dcX816_CodFis)

            dcX816_SubIns = New DataColumn("X816_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character at most, like X816_FLAG and X816_TipoDich.
            dcX816_SubIns.MaxLength = 1
            dcX816_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX816_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            MyBase.Columns.Add(dcX816_SubIns)

            ' MaxLength applies only to string columns, so the date, decimal and boolean columns
            ' here record their length only in the extended property.
            dcX816_IniPer = New DataColumn("X816_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' The length of 8 is only recorded as metadata. The DateTime column itself checks the
            ' type of the value, not any length.
            dcX816_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX816_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX816_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX816_IniPer)

            ' No constraint is added here that ties this date to X816_IniPer, so the table accepts
            ' an end date earlier than the start date.
            dcX816_FinPer = New DataColumn("X816_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX816_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX816_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX816_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX816_FinPer)

            dcX816_Simulazione = New DataColumn("X816_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' New rows get False rather than DBNull, so this column reads as a Boolean without a
            ' null check unless a null is written explicitly.
            dcX816_Simulazione.DefaultValue = False
            ' A length of 1 is recorded for a Boolean column. This has no effect on the
            ' DataColumn, which stores True, False or DBNull.
            dcX816_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX816_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The description text is stored only as an extended property. It has no effect on how
            ' values are checked or stored.
            dcX816_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX816_Simulazione)

            dcX816_TipoDich = New DataColumn("X816_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' One character at most: "XY" raises an ArgumentException.
            dcX816_TipoDich.MaxLength = 1
            dcX816_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX816_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX816_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX816_TipoDich)

            dcX816_CodFisC = New DataColumn("X816_CodFisC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sixteen characters, matching the width to which the X815_CodFisF setter cuts its
            ' value, so a value taken from that property always fits here.
            dcX816_CodFisC.MaxLength = 16
            dcX816_CodFisC.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_CodFisC.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX816_CodFisC.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_CodFisC.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_CodFisC.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            MyBase.Columns.Add(dcX816_CodFisC)

            dcX816_Denominazione = New DataColumn("X816_Denominazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Forty characters at most. A 41-character name raises an ArgumentException, because
            ' nothing in this class trims it first.
            dcX816_Denominazione.MaxLength = 40
            dcX816_Denominazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_Denominazione.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            dcX816_Denominazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_Denominazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_Denominazione.ExtendedProperties.Add("ExtDescrizioneOrg", "Denominazione")
            MyBase.Columns.Add(dcX816_Denominazione)

            dcX816_AC2_CodCom = New DataColumn("X816_AC2_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters, the same width as X815_CodComNas, so a value taken from that
            ' property fits here.
            dcX816_AC2_CodCom.MaxLength = 4
            dcX816_AC2_CodCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_CodCom.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX816_AC2_CodCom.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_CodCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_CodCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune")
            MyBase.Columns.Add(dcX816_AC2_CodCom)

            dcX816_AC2_Comune = New DataColumn("X816_AC2_Comune", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty-four characters at most, four fewer than the 28 kept by the X815_ComNas
            ' setter.
            dcX816_AC2_Comune.MaxLength = 24
            dcX816_AC2_Comune.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_Comune.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            dcX816_AC2_Comune.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_Comune.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_Comune.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune domicilio fiscale")
            MyBase.Columns.Add(dcX816_AC2_Comune)

            ' This column is Decimal while the other parcel fields are strings, so it takes a
            ' numeric value and has no MaxLength check.
            dcX816_AC2_TerUrb = New DataColumn("X816_AC2_TerUrb", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' A length of 1 is recorded, but the column is Decimal, so a value such as 25 is
            ' accepted without any length check.
            dcX816_AC2_TerUrb.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX816_AC2_TerUrb.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX816_AC2_TerUrb.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_TerUrb.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_TerUrb.ExtendedProperties.Add("ExtDescrizioneOrg", "Terreno/Urbano")
            MyBase.Columns.Add(dcX816_AC2_TerUrb)

            dcX816_AC2_UrbCom = New DataColumn("X816_AC2_UrbCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Three characters at most. As a string column, it keeps leading zeros, so "007" and
            ' "7" are different values.
            dcX816_AC2_UrbCom.MaxLength = 3
            dcX816_AC2_UrbCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_UrbCom.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX816_AC2_UrbCom.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_UrbCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_UrbCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Sezione Urbana/Comune catastale")
            MyBase.Columns.Add(dcX816_AC2_UrbCom)

            dcX816_AC2_Foglio = New DataColumn("X816_AC2_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most. "0012" and "12" are stored as different strings, and no
            ' padding or numeric comparison takes place.
            dcX816_AC2_Foglio.MaxLength = 4
            dcX816_AC2_Foglio.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_Foglio.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX816_AC2_Foglio.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_Foglio.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_Foglio.ExtendedProperties.Add("ExtDescrizioneOrg", "Foglio")
            MyBase.Columns.Add(dcX816_AC2_Foglio)

            dcX816_AC2_PartC1 = New DataColumn("X816_AC2_PartC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Five characters, one more than X816_AC2_PartC2: a 5-character value fits this column
            ' but is rejected by the next one.
            dcX816_AC2_PartC1.MaxLength = 5
            dcX816_AC2_PartC1.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_PartC1.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            dcX816_AC2_PartC1.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_PartC1.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_PartC1.ExtendedProperties.Add("ExtDescrizioneOrg", "Particella colonna 1")
            MyBase.Columns.Add(dcX816_AC2_PartC1)

            dcX816_AC2_PartC2 = New DataColumn("X816_AC2_PartC2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most. "12345" raises an ArgumentException here even though it
            ' fits X816_AC2_PartC1.
            dcX816_AC2_PartC2.MaxLength = 4
            dcX816_AC2_PartC2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_PartC2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX816_AC2_PartC2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_PartC2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_PartC2.ExtendedProperties.Add("ExtDescrizioneOrg", "Particella colonna 2")
            MyBase.Columns.Add(dcX816_AC2_PartC2)

            dcX816_AC2_SubAlt = New DataColumn("X816_AC2_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters at most, the same limit as X816_AC2_Foglio and X816_AC2_PartC2.
            dcX816_AC2_SubAlt.MaxLength = 4
            dcX816_AC2_SubAlt.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC2_SubAlt.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX816_AC2_SubAlt.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC2_SubAlt.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC2_SubAlt.ExtendedProperties.Add("ExtDescrizioneOrg", "Subalterno")
            MyBase.Columns.Add(dcX816_AC2_SubAlt)

            dcX816_AC3_AccData = New DataColumn("X816_AC3_AccData", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' Like the other DateTime columns, it records a length of 8 as metadata only, and no
            ' link to the period dates is enforced.
            dcX816_AC3_AccData.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX816_AC3_AccData.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX816_AC3_AccData.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC3_AccData.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC3_AccData.ExtendedProperties.Add("ExtDescrizioneOrg", "Data")
            MyBase.Columns.Add(dcX816_AC3_AccData)

            dcX816_AC3_AccNum = New DataColumn("X816_AC3_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Nine characters at most. The value is text, so "000123456" keeps its leading zeros.
            dcX816_AC3_AccNum.MaxLength = 9
            dcX816_AC3_AccNum.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC3_AccNum.ExtendedProperties.Add("ExtLenCampoOrg", 9)
            dcX816_AC3_AccNum.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC3_AccNum.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC3_AccNum.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero")
            MyBase.Columns.Add(dcX816_AC3_AccNum)

            dcX816_AC3_AccCodPro = New DataColumn("X816_AC3_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Two characters at most, the same width to which the X815_ProNas setter cuts its
            ' value.
            dcX816_AC3_AccCodPro.MaxLength = 2
            dcX816_AC3_AccCodPro.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX816_AC3_AccCodPro.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX816_AC3_AccCodPro.ExtendedProperties.Add("ExtLenDec", 2)
            dcX816_AC3_AccCodPro.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX816_AC3_AccCodPro.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia ufficio Agenzia Entrate")
            ' This is the last of the 22 columns, so it sits at ordinal 21. Inserting a block
            ' earlier in this method moves the ordinal of every column after it.
            MyBase.Columns.Add(dcX816_AC3_AccCodPro)

        End Sub

    End Class
#End Region

End Class
