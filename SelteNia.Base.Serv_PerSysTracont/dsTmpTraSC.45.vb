' Holds part of a typed DataSet built on the framework's DataSetBase: typed Decimal properties for
' X813ECEntiRow, and the X814ACPSoc table with its columns and their metadata. Each X813ECEntiRow
' property reads and writes one cell through a column object that dtX813ECEnti exposes. On read, a
' stored DBNull becomes zero, and on write, a zero becomes DBNull, so zero and empty are a single
' state. X814ACPSocDataTable either builds its columns in InitClass or, when it wraps an existing
' table, looks them up by name in InitVars. The Column properties return those cached references,
' and Count and the default Item property read the Rows collection and cast each entry to
' X814ACPSocRow.
Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X813ECEntiRow
        Inherits Global.System.Data.DataRow

        '''<summary>
        '''Represents the property VALORE FISCALE EC 1.5 del caratterizzante.
        '''</summary>
        Public Property X813_EC15_ValFis() As Decimal
            Get
                ' The cell is read through the column object that dtX813ECEnti exposes. A DBNull
                ' cell cannot be converted to Decimal, so CType raises InvalidCastException, and
                ' the Catch below turns that into a result.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC15_ValFisColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' New Decimal is 0, so an empty cell reads as 0. Only InvalidCastException is
                    ' caught, and any other exception from the row indexer reaches the caller.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' The comparison is by numeric value, so 0, 0.00 and -0 all count as zero. A zero
                ' is therefore never stored as a value. For example, setting 150.25 stores 150.25
                ' and reads back 150.25, but setting 0.00 stores DBNull, and the getter returns 0
                ' through its Catch.
                If (value = Decimal.Zero) Then
                    ' Storing DBNull marks the cell as empty, so code that checks the cell for
                    ' null sees the zero case as missing data, not as a zero amount.
                    Me(Me.dtX813ECEnti.X813_EC15_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    ' Any non-zero value, negatives included, is stored unchanged. For example,
                    ' -42.10 reads back as -42.10.
                    Me(Me.dtX813ECEnti.X813_EC15_ValFisColumn) = value
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the property VALORE MANUALE EC 1.6 del caratterizzante.
        '''</summary>
        Public Property X813_EC16_Man() As Decimal
            Get
                ' Same read as X813_EC15_ValFis: the cell is converted with CType, and a DBNull
                ' cell throws InvalidCastException.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC16_ManColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' An empty EC 1.6 manual cell reads as 0, the same result as a cell holding
                    ' zero.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' Setting 0 here clears the manual EC 1.6 cell to DBNull instead of storing a
                ' zero.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX813ECEnti.X813_EC16_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC16_ManColumn) = value
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the property VALORE FISCALE EC 1.6 del caratterizzante.
        '''</summary>
        Public Property X813_EC16_ValFis() As Decimal
            Get
                ' The EC 1.6 fiscal value uses its own column, separate from the manual EC 1.6
                ' column above, so writing one leaves the other unchanged.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC16_ValFisColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Returns 0 for a DBNull cell.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' Zero maps to DBNull; any other value, negatives included, is stored as given.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX813ECEnti.X813_EC16_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC16_ValFisColumn) = value
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the property VALORE MANUALE EC 1.7 del caratterizzante.
        '''</summary>
        Public Property X813_EC17_Man() As Decimal
            Get
                ' The EC 1.7 manual cell is read the same way, and a DBNull cell leads to the
                ' Catch below.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC17_ManColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' An empty cell yields 0, so a caller cannot tell an unset value from a
                    ' cleared one.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' Writing 0 clears the cell. Writing 7.5 stores 7.5.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX813ECEnti.X813_EC17_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC17_ManColumn) = value
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the property VALORE FISCALE EC 1.7 del caratterizzante.
        '''</summary>
        Public Property X813_EC17_ValFis() As Decimal
            Get
                ' Reads the EC 1.7 fiscal cell. The conversion fails only when the cell holds a
                ' value that cannot be turned into Decimal, such as DBNull.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC17_ValFisColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Returns 0 for a DBNull cell.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' Zero maps to DBNull, so a sum taken from the raw column skips these cells
                ' instead of adding zero.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX813ECEnti.X813_EC17_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC17_ValFisColumn) = value
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the property VALORE MANUALE EC 1.8 del caratterizzante.
        '''</summary>
        Public Property X813_EC18_Man() As Decimal
            Get
                ' EC 1.8 manual cell, read with the same DBNull-to-zero handling.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC18_ManColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Returns 0 for a DBNull cell.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' A zero is written as DBNull; any other amount is stored unchanged.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX813ECEnti.X813_EC18_ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX813ECEnti.X813_EC18_ManColumn) = value
                End If
            End Set
        End Property

        '''<summary>
        '''Represents the property VALORE FISCALE EC 1.8 del caratterizzante.
        '''</summary>
        Public Property X813_EC18_ValFis() As Decimal
            Get
                ' Reads the EC 1.8 fiscal cell. This is the last of the paired manual and fiscal
                ' properties here.
                Try
                    Return CType(Me(Me.dtX813ECEnti.X813_EC18_ValFisColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Returns 0 for a DBNull cell.
                    Return New Decimal
                End Try
            End Get
            Set(value As Decimal)
                ' Setting 0 stores DBNull, and the getter then returns 0.
                If (value = Decimal.Zero) Then
                    Me(Me.dtX813ECEnti.X813_EC18_ValFisColumn) = Global.System.Convert.DBNull
                Else
                    ' Non-zero values are stored as given, with no rounding applied here.
                    Me(Me.dtX813ECEnti.X813_EC18_ValFisColumn) = value
                End If
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class X814ACPSocDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references. InitClass fills them when the table is built empty, and
        ''' InitVars fills them from an existing Columns collection. Each Column property returns
        ''' bridator field directly.
        ''' </summary>
        Private dcX814_DB7602023TCO As Global.System.Data.DataColumn
        Private dcX814_FLAG As Global.System.Data.DataColumn
        Private dcX814_Chiave As Global.System.Data.DataColumn
        Private dcX814_CodFis As Global.System.Data.DataColumn
        Private dcX814_SubIns As Global.System.Data.DataColumn
        Private dcX814_IniPer As Global.System.Data.DataColumn
        Private dcX814_FinPer As Global.System.Data.DataColumn
        Private dcX814_Simulazione As Global.System.Data.DataColumn
        Private dcX814_TipoDich As Global.System.Data.DataColumn
        Private dcX814_CodFisC As Global.System.Data.DataColumn
        Private dcX814_Denominazione As Global.System.Data.DataColumn
        Private dcX814_AC2_CodCom As Global.System.Data.DataColumn
        Private dcX814_AC2_Comune As Global.System.Data.DataColumn
        Private dcX814_AC2_TerUrb As Global.System.Data.DataColumn
        Private dcX814_AC2_UrbCom As Global.System.Data.DataColumn
        Private dcX814_AC2_Foglio As Global.System.Data.DataColumn
        Private dcX814_AC2_PartC1 As Global.System.Data.DataColumn
        Private dcX814_AC2_PartC2 As Global.System.Data.DataColumn
        Private dcX814_AC2_SubAlt As Global.System.Data.DataColumn
        Private dcX814_AC3_AccData As Global.System.Data.DataColumn
        Private dcX814_AC3_AccNum As Global.System.Data.DataColumn
        Private dcX814_AC3_AccCodPro As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty table named X814ACPSoc and creates its full column set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X814ACPSoc")
            ' InitClass both adds the columns and fills every cached field, so this path needs no
            ' InitVars call.
            InitClass()
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Passes only the table's name to the base. This constructor calls neither InitClass nor
        ''' InitVars, so every cached column field stays Nothing until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Looks up each cached field by column name in Columns. A name that is absent makes the
        ''' DataColumnCollection indexer return Nothing, so that field and its Column property stay
        ''' Nothing. Run it after Columns is populated.
        ''' </summary>
        Friend Sub InitVars()
            ' InitVars only takes references and sets no column properties. An adopted table keeps
            ' whatever types, lengths and metadata its own columns already have, even where they
            ' differ from InitClass.
            Me.dcX814_DB7602023TCO = MyBase.Columns("X814_DB7602023TCO")
            Me.dcX814_FLAG = MyBase.Columns("X814_FLAG")
            Me.dcX814_Chiave = MyBase.Columns("X814_Chiave")
            Me.dcX814_CodFis = MyBase.Columns("X814_CodFis")
            Me.dcX814_SubIns = MyBase.Columns("X814_SubIns")
            Me.dcX814_IniPer = MyBase.Columns("X814_IniPer")
            Me.dcX814_FinPer = MyBase.Columns("X814_FinPer")
            Me.dcX814_Simulazione = MyBase.Columns("X814_Simulazione")
            Me.dcX814_TipoDich = MyBase.Columns("X814_TipoDich")
            Me.dcX814_CodFisC = MyBase.Columns("X814_CodFisC")
            Me.dcX814_Denominazione = MyBase.Columns("X814_Denominazione")
            Me.dcX814_AC2_CodCom = MyBase.Columns("X814_AC2_CodCom")
            Me.dcX814_AC2_Comune = MyBase.Columns("X814_AC2_Comune")
            Me.dcX814_AC2_TerUrb = MyBase.Columns("X814_AC2_TerUrb")
            Me.dcX814_AC2_UrbCom = MyBase.Columns("X814_AC2_UrbCom")
            Me.dcX814_AC2_Foglio = MyBase.Columns("X814_AC2_Foglio")
            Me.dcX814_AC2_PartC1 = MyBase.Columns("X814_AC2_PartC1")
            Me.dcX814_AC2_PartC2 = MyBase.Columns("X814_AC2_PartC2")
            Me.dcX814_AC2_SubAlt = MyBase.Columns("X814_AC2_SubAlt")
            Me.dcX814_AC3_AccData = MyBase.Columns("X814_AC3_AccData")
            Me.dcX814_AC3_AccNum = MyBase.Columns("X814_AC3_AccNum")
            Me.dcX814_AC3_AccCodPro = MyBase.Columns("X814_AC3_AccCodPro")
        End Sub

        ''' <summary>
        ''' Columns are added in this order, and their ordinal indexes follow it. Moving one block
        ''' shifts the index of every later column. Each string column's MaxLength equals bridator
        ''' ExtLenCampoOrg, and assigning a longer string throws ArgumentException instead of
        ''' truncating.
        ''' </summary>
        Private Sub InitClass()
            ' This column has no MaxLength, so bridator strings are unbounded. Bridator ExtLenCampoOrg is 0,
            ' while every other column has a nonzero length.
            Me.dcX814_DB7602023TCO = New Global.System.Data.DataColumn("X814_DB7602023TCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' ExtendedProperties.Add throws ArgumentException for a key already present. Each key
            ' is added once to a column created just above, so no key is added twice.
            Me.dcX814_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX814_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX814_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO AC SOCIETA' (Contabilita')")
            ' Columns.Add throws DuplicateNameException when the table already has a column of
            ' this name. InitClass can therefore run only once per table, and an already populated
            ' table has to go through InitVars.
            MyBase.Columns.Add(Me.dcX814_DB7602023TCO)
            Me.dcX814_FLAG = New Global.System.Data.DataColumn("X814_FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' With MaxLength 1, FLAG accepts an empty string or a single character.
            Me.dcX814_FLAG.MaxLength = 1
            Me.dcX814_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX814_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX814_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            MyBase.Columns.Add(Me.dcX814_FLAG)
            Me.dcX814_Chiave = New Global.System.Data.DataColumn("X814_Chiave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_Chiave.MaxLength = 2
            Me.dcX814_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX814_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(Me.dcX814_Chiave)
            ' InitClass sets no PrimaryKey or unique constraint, so the "(CHIAVE)" descriptions on
            ' this and the following columns are only metadata. Two rows with the same CodFis,
            ' SubIns, IniPer, FinPer, Simulazione and TipoDich are both accepted.
            Me.dcX814_CodFis = New Global.System.Data.DataColumn("X814_CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Eleven characters allowed. CodFisC further down allows sixteen, and InitClass sets
            ' no relation between the two columns.
            Me.dcX814_CodFis.MaxLength = 11
            Me.dcX814_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX814_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX814_CodFis)
            Me.dcX814_SubIns = New Global.System.Data.DataColumn("X814_SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' A single character. A two-character subcode throws when assigned.
            Me.dcX814_SubIns.MaxLength = 1
            Me.dcX814_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX814_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX814_SubIns)
            ' This Date column has no MaxLength, because MaxLength applies only to string columns.
            ' ExtLenCampoOrg 8 is recorded but does not limit the DateTime stored.
            Me.dcX814_IniPer = New Global.System.Data.DataColumn("X814_IniPer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX814_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX814_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX814_IniPer)
            ' The table does not compare FinPer with IniPer, so an end date earlier than the start
            ' date is accepted.
            Me.dcX814_FinPer = New Global.System.Data.DataColumn("X814_FinPer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX814_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX814_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(Me.dcX814_FinPer)
            ' The column stores only True or False, even though bridator description speaks of marking
            ' with an X and bridator ExtLenCampoOrg is 1.
            Me.dcX814_Simulazione = New Global.System.Data.DataColumn("X814_Simulazione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' With DefaultValue False, a new row starts with False rather than DBNull here, so
            ' reading it as Boolean on an untouched row gets a value. The columns with no
            ' DefaultValue start as DBNull.
            Me.dcX814_Simulazione.DefaultValue = False
            Me.dcX814_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX814_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX814_Simulazione)
            Me.dcX814_TipoDich = New Global.System.Data.DataColumn("X814_TipoDich", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' TipoDich holds at most one character, and its ExtTipoCampoOrg value differs from
            ' that of most other string columns. Code that reads the metadata sees the value given
            ' here, while the stored type stays String.
            Me.dcX814_TipoDich.MaxLength = 1
            Me.dcX814_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX814_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX814_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            MyBase.Columns.Add(Me.dcX814_TipoDich)
            Me.dcX814_CodFisC = New Global.System.Data.DataColumn("X814_CodFisC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Sixteen characters allowed, against eleven for CodFis. A 16-character value fits
            ' here but would throw in CodFis.
            Me.dcX814_CodFisC.MaxLength = 16
            Me.dcX814_CodFisC.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_CodFisC.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Me.dcX814_CodFisC.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_CodFisC.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_CodFisC.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            MyBase.Columns.Add(Me.dcX814_CodFisC)
            Me.dcX814_Denominazione = New Global.System.Data.DataColumn("X814_Denominazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' A 41-character name throws instead of being cut to 40, so input must be shortened
            ' before it is assigned.
            Me.dcX814_Denominazione.MaxLength = 40
            Me.dcX814_Denominazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_Denominazione.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            Me.dcX814_Denominazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_Denominazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_Denominazione.ExtendedProperties.Add("ExtDescrizioneOrg", "Denominazione")
            MyBase.Columns.Add(Me.dcX814_Denominazione)
            Me.dcX814_AC2_CodCom = New Global.System.Data.DataColumn("X814_AC2_CodCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Four characters. Kept as a string, so a code with leading zeros keeps them.
            Me.dcX814_AC2_CodCom.MaxLength = 4
            Me.dcX814_AC2_CodCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_CodCom.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX814_AC2_CodCom.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_CodCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_CodCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune")
            MyBase.Columns.Add(Me.dcX814_AC2_CodCom)
            Me.dcX814_AC2_Comune = New Global.System.Data.DataColumn("X814_AC2_Comune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Twenty-four characters at most. A longer name throws on assignment.
            Me.dcX814_AC2_Comune.MaxLength = 24
            Me.dcX814_AC2_Comune.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_Comune.ExtendedProperties.Add("ExtLenCampoOrg", 24)
            Me.dcX814_AC2_Comune.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_Comune.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_Comune.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune domicilio fiscale")
            MyBase.Columns.Add(Me.dcX814_AC2_Comune)
            ' Unlike the other AC2 columns, this one is Decimal, with no MaxLength. Bridator
            ' ExtLenCampoOrg of 1 does not limit the stored value.
            Me.dcX814_AC2_TerUrb = New Global.System.Data.DataColumn("X814_AC2_TerUrb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_AC2_TerUrb.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX814_AC2_TerUrb.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX814_AC2_TerUrb.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_TerUrb.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_TerUrb.ExtendedProperties.Add("ExtDescrizioneOrg", "Terreno/Urbano")
            MyBase.Columns.Add(Me.dcX814_AC2_TerUrb)
            ' UrbCom is back to String, just after the Decimal TerUrb.
            Me.dcX814_AC2_UrbCom = New Global.System.Data.DataColumn("X814_AC2_UrbCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_AC2_UrbCom.MaxLength = 3
            Me.dcX814_AC2_UrbCom.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_UrbCom.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            Me.dcX814_AC2_UrbCom.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_UrbCom.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_UrbCom.ExtendedProperties.Add("ExtDescrizioneOrg", "Sezione Urbana/Comune catastale")
            MyBase.Columns.Add(Me.dcX814_AC2_UrbCom)
            Me.dcX814_AC2_Foglio = New Global.System.Data.DataColumn("X814_AC2_Foglio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Foglio is kept as a string of up to four characters, so a value such as 0012 keeps
            ' its leading zeros.
            Me.dcX814_AC2_Foglio.MaxLength = 4
            Me.dcX814_AC2_Foglio.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_Foglio.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX814_AC2_Foglio.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_Foglio.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_Foglio.ExtendedProperties.Add("ExtDescrizioneOrg", "Foglio")
            MyBase.Columns.Add(Me.dcX814_AC2_Foglio)
            Me.dcX814_AC2_PartC1 = New Global.System.Data.DataColumn("X814_AC2_PartC1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' PartC1 allows five characters, while PartC2 and SubAlt allow four. Each limit is set
            ' on its own column, so changing one leaves the others as they are.
            Me.dcX814_AC2_PartC1.MaxLength = 5
            Me.dcX814_AC2_PartC1.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_PartC1.ExtendedProperties.Add("ExtLenCampoOrg", 5)
            Me.dcX814_AC2_PartC1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_PartC1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_PartC1.ExtendedProperties.Add("ExtDescrizioneOrg", "Particella colonna 1")
            MyBase.Columns.Add(Me.dcX814_AC2_PartC1)
            Me.dcX814_AC2_PartC2 = New Global.System.Data.DataColumn("X814_AC2_PartC2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_AC2_PartC2.MaxLength = 4
            Me.dcX814_AC2_PartC2.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_PartC2.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX814_AC2_PartC2.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_PartC2.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_PartC2.ExtendedProperties.Add("ExtDescrizioneOrg", "Particella colonna 2")
            MyBase.Columns.Add(Me.dcX814_AC2_PartC2)
            Me.dcX814_AC2_SubAlt = New Global.System.Data.DataColumn("X814_AC2_SubAlt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Four characters, like PartC2.
            Me.dcX814_AC2_SubAlt.MaxLength = 4
            Me.dcX814_AC2_SubAlt.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC2_SubAlt.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            Me.dcX814_AC2_SubAlt.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC2_SubAlt.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC2_SubAlt.ExtendedProperties.Add("ExtDescrizioneOrg", "Subalterno")
            MyBase.Columns.Add(Me.dcX814_AC2_SubAlt)
            ' The AC3 columns follow. This one is Date, so it can hold any DateTime, time
            ' included, and ExtLenCampoOrg 8 is only recorded.
            Me.dcX814_AC3_AccData = New Global.System.Data.DataColumn("X814_AC3_AccData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX814_AC3_AccData.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX814_AC3_AccData.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX814_AC3_AccData.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC3_AccData.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC3_AccData.ExtendedProperties.Add("ExtDescrizioneOrg", "Data")
            MyBase.Columns.Add(Me.dcX814_AC3_AccData)
            Me.dcX814_AC3_AccNum = New Global.System.Data.DataColumn("X814_AC3_AccNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Kept as a string, so a number such as 000012345 keeps its leading zeros and fills
            ' the 9-character limit exactly.
            Me.dcX814_AC3_AccNum.MaxLength = 9
            Me.dcX814_AC3_AccNum.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC3_AccNum.ExtendedProperties.Add("ExtLenCampoOrg", 9)
            Me.dcX814_AC3_AccNum.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC3_AccNum.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC3_AccNum.ExtendedProperties.Add("ExtDescrizioneOrg", "Numero")
            MyBase.Columns.Add(Me.dcX814_AC3_AccNum)
            Me.dcX814_AC3_AccCodPro = New Global.System.Data.DataColumn("X814_AC3_AccCodPro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Two characters. A three-character value throws on assignment.
            Me.dcX814_AC3_AccCodPro.MaxLength = 2
            Me.dcX814_AC3_AccCodPro.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX814_AC3_AccCodPro.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX814_AC3_AccCodPro.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX814_AC3_AccCodPro.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX814_AC3_AccCodPro.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia ufficio Agenzia Entrate")
            ' This last Add completes the 22 columns InitClass creates, and AC3_AccCodPro is the
            ' 22nd. A column added after it takes the next ordinal and shifts none of these.
            MyBase.Columns.Add(Me.dcX814_AC3_AccCodPro)
        End Sub

        ''' <summary>
        ''' Returns Nothing when the table came from the New(table) constructor and InitVars has not
        ''' yet run. The same holds for every Column property below.
        ''' </summary>
        Public ReadOnly Property X814_DB7602023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_DB7602023TCO
            End Get
        End Property

        Public ReadOnly Property X814_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_FLAG
            End Get
        End Property

        Public ReadOnly Property X814_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_Chiave
            End Get
        End Property

        Public ReadOnly Property X814_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_CodFis
            End Get
        End Property

        Public ReadOnly Property X814_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_SubIns
            End Get
        End Property

        Public ReadOnly Property X814_IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_IniPer
            End Get
        End Property

        Public ReadOnly Property X814_FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_FinPer
            End Get
        End Property

        Public ReadOnly Property X814_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_Simulazione
            End Get
        End Property

        Public ReadOnly Property X814_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_TipoDich
            End Get
        End Property

        Public ReadOnly Property X814_CodFisCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_CodFisC
            End Get
        End Property

        Public ReadOnly Property X814_DenominazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_Denominazione
            End Get
        End Property

        Public ReadOnly Property X814_AC2_CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_CodCom
            End Get
        End Property

        Public ReadOnly Property X814_AC2_ComuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_Comune
            End Get
        End Property

        ''' <summary>
        ''' Rows hold a Decimal here, not a string like the other AC2 columns around it, so code
        ''' that reads this column must convert accordingly.
        ''' </summary>
        Public ReadOnly Property X814_AC2_TerUrbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_TerUrb
            End Get
        End Property

        Public ReadOnly Property X814_AC2_UrbComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_UrbCom
            End Get
        End Property

        Public ReadOnly Property X814_AC2_FoglioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_Foglio
            End Get
        End Property

        Public ReadOnly Property X814_AC2_PartC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_PartC1
            End Get
        End Property

        Public ReadOnly Property X814_AC2_PartC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_PartC2
            End Get
        End Property

        Public ReadOnly Property X814_AC2_SubAltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC2_SubAlt
            End Get
        End Property

        Public ReadOnly Property X814_AC3_AccDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC3_AccData
            End Get
        End Property

        Public ReadOnly Property X814_AC3_AccNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC3_AccNum
            End Get
        End Property

        Public ReadOnly Property X814_AC3_AccCodProColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX814_AC3_AccCodPro
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows. That includes rows marked Deleted until AcceptChanges
        ''' removes them, so this can be larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index must lie between 0 and Count - 1, or Rows throws. CType throws
        ''' InvalidCastException when the row at that index is not an X814ACPSocRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X814ACPSocRow
            Get
                Return CType(Me.Rows(index), X814ACPSocRow)
            End Get
        End Property

    End Class

End Class
