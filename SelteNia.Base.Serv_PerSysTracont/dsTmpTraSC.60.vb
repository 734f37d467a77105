' Defines part of a typed DataSet: one table class builds a fixed set of typed columns, and row
' classes read and write single cells through typed properties. Each column carries metadata in
' its ExtendedProperties (original type, length, decimals, validity type, description), which the
' table's Ext getters read back for any column passed in. Rows are created only through the
' table's NewRowFromBuilder override, and each row's constructor caches its owning table so the
' row properties can reach the column objects. Each setter stores DBNull for a default value
' (empty string, default date, zero, False). Each getter turns the InvalidCastException raised by
' reading DBNull back into that same default.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X831RFAltADataTable
        Inherits DataTableBase
        ''' <summary>
        ''' Reads the column's "ExtTipoValidita" extended property; like the other Ext getters it
        ''' works on whatever DataColumn is passed in, not only on this table's own columns.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' The property collection returns Nothing for an absent key, and the implicit
                ' conversion turns that into 0, so a column without this entry reads as 0 instead
                ' of failing; passing Nothing as the column throws NullReferenceException.
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property
        '-
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' A fixed constant; it is not computed from the columns, so adding or resizing
                ' columns leaves it unchanged unless it is edited by hand.
                Return 73
            End Get
        End Property
        '-
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As System.Data.DataColumn) As String
            Get
                ' Yields Nothing when the column has no "ExtDescrizioneOrg" entry, because the
                ' missing key converts to a Nothing string.
                Return dc.ExtendedProperties("ExtDescrizioneOrg")
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()>
    Public Class X831RFAltARow
        Inherits System.Data.DataRow
        '-
        '-
        Dim dtX831RFAltA As X831RFAltADataTable
        '-
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor must run first, because Me.Table is only available once the
            ' builder has attached the row to bridator table.
            MyBase.New(rb)
            ' The CType succeeds only when the builder belongs to an X831RFAltADataTable; the
            ' cached reference is what every property below uses to find its column.
            dtX831RFAltA = CType(Me.Table, X831RFAltADataTable)
        End Sub
        '-
        Public Property X831_DB7602023TCO() As String
            Get
                ' Converting a DBNull cell to String raises InvalidCastException, so this catch is
                ' what turns a null cell into an empty string; other errors, such as reading a
                ' deleted row, are not caught.
                Try
                    Return CType(Me(dtX831RFAltA.X831_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' An empty string is stored as DBNull, so after a write "" and a null cell cannot
                ' be told apart: both read back as "".
                If Value = "" Then
                    Me(dtX831RFAltA.X831_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        '-
        Public Property X831_FLAG() As String
            Get
                ' Same null-to-empty pattern as the previous getter, applied to the flag column.
                Try
                    Return CType(Me(dtX831RFAltA.X831_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX831RFAltA.X831_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Keeps only the first character, e.g. "XY" is stored as "X"; a one-character
                    ' value is stored unchanged.
                    Me(dtX831RFAltA.X831_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        '-
        Public Property X831_Chiave() As String
            Get
                Try
                    Return CType(Me(dtX831RFAltA.X831_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX831RFAltA.X831_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Keeps at most two characters, e.g. "ABC" becomes "AB" while "A" stays "A".
                    Me(dtX831RFAltA.X831_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        '-
        Public Property X831_CodFis() As String
            Get
                Try
                    Return CType(Me(dtX831RFAltA.X831_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX831RFAltA.X831_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Longer input is cut to 11 characters, e.g. a 16-character value keeps bridator
                    ' first 11.
                    Me(dtX831RFAltA.X831_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        '-
        Public Property X831_SubIns() As String
            Get
                Try
                    Return CType(Me(dtX831RFAltA.X831_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX831RFAltA.X831_SubInsColumn) = System.Convert.DBNull
                Else
                    ' Truncates to one character in the same way as the flag setter.
                    Me(dtX831RFAltA.X831_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        '-
        Public Property X831_IniPer() As Date
            Get
                Try
                    ' Converting DBNull to Date raises InvalidCastException, so a null cell reads
                    ' as New Date, which is midnight on 1 January 0001.
                    Return CType(Me(dtX831RFAltA.X831_IniPerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Only that exact default value maps to DBNull; a date on 1 January 0001 with any
                ' non-midnight time is stored as an ordinary value, and the default date itself
                ' can never be stored.
                If Value = New Date Then
                    Me(dtX831RFAltA.X831_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_IniPerColumn) = Value
                End If
            End Set
        End Property
        '-
        Public Property X831_FinPer() As Date
            Get
                Try
                    ' Each date property reads and writes only its own column; writing one date
                    ' never changes another.
                    Return CType(Me(dtX831RFAltA.X831_FinPerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Same default-date-to-DBNull rule as the start date setter.
                If Value = New Date Then
                    Me(dtX831RFAltA.X831_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_FinPerColumn) = Value
                End If
            End Set
        End Property
        '-
        Public Property X831_Simulazione() As Boolean
            Get
                Try
                    ' A null cell raises InvalidCastException on conversion to Boolean, so it
                    ' reads as False.
                    Return CType(Me(dtX831RFAltA.X831_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is written as DBNull and only True is written as a value, so after writes
                ' through this property the cell holds either True or DBNull.
                If Value = False Then
                    Me(dtX831RFAltA.X831_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_SimulazioneColumn) = Value
                End If
            End Set
        End Property
        '-
        Public Property X831_TipoDich() As String
            Get
                Try
                    Return CType(Me(dtX831RFAltA.X831_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX831RFAltA.X831_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Truncates to one character, e.g. "AB" is stored as "A".
                    Me(dtX831RFAltA.X831_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        '-
        Public Property X831_ConDatVer() As Date
            Get
                Try
                    ' A null cell reads as the default date, the same as the other date getters.
                    Return CType(Me(dtX831RFAltA.X831_ConDatVerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' Writing the default date clears the cell to DBNull instead of storing it.
                If Value = New Date Then
                    Me(dtX831RFAltA.X831_ConDatVerColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_ConDatVerColumn) = Value
                End If
            End Set
        End Property
        '-
        Public Property X831_ConMan() As Decimal
            Get
                Try
                    ' A null cell fails the conversion to Decimal and reads as 0.
                    Return CType(Me(dtX831RFAltA.X831_ConManColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Decimal equality ignores scale, so 0.00 also equals New Decimal and is stored as
                ' DBNull; reading it back returns 0, so a stored zero and a missing amount look
                ' the same.
                If Value = New Decimal Then
                    Me(dtX831RFAltA.X831_ConManColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_ConManColumn) = Value
                End If
            End Set
        End Property
        '-
        Public Property X831_IncDatVer() As Date
            Get
                Try
                    ' Same DBNull-to-default-date reading as the other date properties.
                    Return CType(Me(dtX831RFAltA.X831_IncDatVerColumn), Date)
                Catch e As InvalidCastException
                    Return New Date
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The default date is stored as DBNull, so it reads back unchanged through the
                ' getter.
                If Value = New Date Then
                    Me(dtX831RFAltA.X831_IncDatVerColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_IncDatVerColumn) = Value
                End If
            End Set
        End Property
        '-
        Public Property X831_IncMan() As Decimal
            Get
                Try
                    ' A null cell reads as 0, like the other decimal getter.
                    Return CType(Me(dtX831RFAltA.X831_IncManColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero in any scale is cleared to DBNull; any non-zero amount, including
                ' negatives, is stored as given.
                If Value = New Decimal Then
                    Me(dtX831RFAltA.X831_IncManColumn) = System.Convert.DBNull
                Else
                    Me(dtX831RFAltA.X831_IncManColumn) = Value
                End If
            End Set
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <DebuggerStepThrough()>
    Public Class X832ISQuaDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' These fields hold the column objects the typed accessors return; InitClass fills them
        ''' for a newly built table and InitVars re-reads them by name for a clone.
        ''' </summary>
        Private dcX832_DB7602023TCO As System.Data.DataColumn
        Private dcX832_FLAG As System.Data.DataColumn
        Private dcX832_Chiave As System.Data.DataColumn
        Private dcX832_CodFis As System.Data.DataColumn
        Private dcX832_SubIns As System.Data.DataColumn
        Private dcX832_IniPer As System.Data.DataColumn
        Private dcX832_FinPer As System.Data.DataColumn
        Private dcX832_Simulazione As System.Data.DataColumn
        Private dcX832_TipoDich As System.Data.DataColumn
        Private dcX832_CodFiscale As System.Data.DataColumn
        Private dcX832_GEIE As System.Data.DataColumn
        '-
        Friend Sub New()
            ' Names the underlying DataTable "X832ISQua".
            MyBase.New("X832ISQua")
            ' InitClass has to run here, before any row exists, so that the column fields and the
            ' Columns collection are populated before an accessor or row reads them.
            Call InitClass()
            ' Both constructors set these two base-class members to an empty string and 0.
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub
        '-
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only the name is taken from the passed table; no columns are built and InitVars is
            ' not called, so every column field stays Nothing until InitVars runs.
            MyBase.New(table.TableName)
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub
        '-
        Friend Sub InitVars()
            ' Each lookup is by name, and a column that is not present leaves bridator field Nothing
            ' instead of throwing.
            dcX832_DB7602023TCO = MyBase.Columns("X832_DB7602023TCO")
            dcX832_FLAG = MyBase.Columns("X832_FLAG")
            dcX832_Chiave = MyBase.Columns("X832_Chiave")
            dcX832_CodFis = MyBase.Columns("X832_CodFis")
            dcX832_SubIns = MyBase.Columns("X832_SubIns")
            dcX832_IniPer = MyBase.Columns("X832_IniPer")
            dcX832_FinPer = MyBase.Columns("X832_FinPer")
            dcX832_Simulazione = MyBase.Columns("X832_Simulazione")
            dcX832_TipoDich = MyBase.Columns("X832_TipoDich")
            dcX832_CodFiscale = MyBase.Columns("X832_CodFiscale")
            dcX832_GEIE = MyBase.Columns("X832_GEIE")
        End Sub
        '-
        Private Sub InitClass()
            ' Each column is created, given five extended properties, then added, so the add order
            ' fixes the ordinals 0 to 10; this column has no MaxLength and an ExtLenCampoOrg of 0.
            dcX832_DB7602023TCO = New System.Data.DataColumn("X832_DB7602023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            Call dcX832_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Call dcX832_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Call dcX832_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO IS - SEZIONE X")
            MyBase.Columns.Add(dcX832_DB7602023TCO)
            dcX832_FLAG = New System.Data.DataColumn("X832_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the DataColumn reject a longer string with an ArgumentException; the
            ' row setters cut values with Left before assigning, which keeps them within the
            ' limit.
            dcX832_FLAG.MaxLength = 1
            Call dcX832_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Call dcX832_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Call dcX832_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            MyBase.Columns.Add(dcX832_FLAG)
            dcX832_Chiave = New System.Data.DataColumn("X832_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            ' A limit of 2 matches the Left(Value, 2) in the X832_Chiave row setter.
            dcX832_Chiave.MaxLength = 2
            Call dcX832_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Call dcX832_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Call dcX832_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(dcX832_Chiave)
            dcX832_CodFis = New System.Data.DataColumn("X832_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            ' 11 characters here, unlike the 16-character CodFiscale column built further down.
            dcX832_CodFis.MaxLength = 11
            Call dcX832_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Call dcX832_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Call dcX832_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(dcX832_CodFis)
            dcX832_SubIns = New System.Data.DataColumn("X832_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX832_SubIns.MaxLength = 1
            Call dcX832_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Call dcX832_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Call dcX832_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            MyBase.Columns.Add(dcX832_SubIns)
            ' Date columns get no MaxLength; their ExtLenCampoOrg is 8.
            dcX832_IniPer = New System.Data.DataColumn("X832_IniPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            Call dcX832_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Call dcX832_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Call dcX832_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX832_IniPer)
            dcX832_FinPer = New System.Data.DataColumn("X832_FinPer", GetType(Date), Nothing, System.Data.MappingType.Element)
            Call dcX832_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Call dcX832_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Call dcX832_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX832_FinPer)
            dcX832_Simulazione = New System.Data.DataColumn("X832_Simulazione", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            ' With this default a newly created row holds False in the cell rather than DBNull,
            ' while the X831 row's Boolean setter writes DBNull for False; through a getter both
            ' read as False.
            dcX832_Simulazione.DefaultValue = False
            Call dcX832_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Call dcX832_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Call dcX832_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX832_Simulazione)
            dcX832_TipoDich = New System.Data.DataColumn("X832_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX832_TipoDich.MaxLength = 1
            Call dcX832_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Call dcX832_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Call dcX832_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX832_TipoDich)
            dcX832_CodFiscale = New System.Data.DataColumn("X832_CodFiscale", GetType(String), Nothing, System.Data.MappingType.Element)
            ' 16 characters, the widest string column in this table.
            dcX832_CodFiscale.MaxLength = 16
            Call dcX832_CodFiscale.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Call dcX832_CodFiscale.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Call dcX832_CodFiscale.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_CodFiscale.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_CodFiscale.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            MyBase.Columns.Add(dcX832_CodFiscale)
            ' The only Decimal column here, with ExtLenCampoOrg 12; like every column in this
            ' table it gets ExtLenDec 2 and ExtTipoValidita 0.
            dcX832_GEIE = New System.Data.DataColumn("X832_GEIE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Call dcX832_GEIE.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Call dcX832_GEIE.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Call dcX832_GEIE.ExtendedProperties.Add("ExtLenDec", 2)
            Call dcX832_GEIE.ExtendedProperties.Add("ExtTipoValidita", 0)
            Call dcX832_GEIE.ExtendedProperties.Add("ExtDescrizioneOrg", "Quota GEIE")
            ' Added last, so it has ordinal 10.
            MyBase.Columns.Add(dcX832_GEIE)
        End Sub
        '-
        Public ReadOnly Property X832_DB7602023TCOColumn() As System.Data.DataColumn
            Get
                ' Returns Nothing if the table came from the copy constructor and InitVars has not
                ' yet been called.
                Return dcX832_DB7602023TCO
            End Get
        End Property
        '-
        Public ReadOnly Property X832_FLAGColumn() As System.Data.DataColumn
            Get
                Return dcX832_FLAG
            End Get
        End Property
        '-
        Public ReadOnly Property X832_ChiaveColumn() As System.Data.DataColumn
            Get
                Return dcX832_Chiave
            End Get
        End Property
        '-
        Public ReadOnly Property X832_CodFisColumn() As System.Data.DataColumn
            Get
                Return dcX832_CodFis
            End Get
        End Property
        '-
        Public ReadOnly Property X832_SubInsColumn() As System.Data.DataColumn
            Get
                Return dcX832_SubIns
            End Get
        End Property
        '-
        Public ReadOnly Property X832_IniPerColumn() As System.Data.DataColumn
            Get
                Return dcX832_IniPer
            End Get
        End Property
        '-
        Public ReadOnly Property X832_FinPerColumn() As System.Data.DataColumn
            Get
                Return dcX832_FinPer
            End Get
        End Property
        '-
        Public ReadOnly Property X832_SimulazioneColumn() As System.Data.DataColumn
            Get
                Return dcX832_Simulazione
            End Get
        End Property
        '-
        Public ReadOnly Property X832_TipoDichColumn() As System.Data.DataColumn
            Get
                Return dcX832_TipoDich
            End Get
        End Property
        '-
        Public ReadOnly Property X832_CodFiscaleColumn() As System.Data.DataColumn
            Get
                Return dcX832_CodFiscale
            End Get
        End Property
        '-
        Public ReadOnly Property X832_GEIEColumn() As System.Data.DataColumn
            Get
                Return dcX832_GEIE
            End Get
        End Property
        '-
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until changes are accepted, so the count
                ' can exceed the number of readable rows.
                Return Me.Rows.Count
            End Get
        End Property
        '-
        Default Public ReadOnly Property Item(ByVal index As Integer) As X832ISQuaRow
            Get
                ' The cast holds because every row of this table is built by NewRowFromBuilder; an
                ' index outside 0 to Count - 1 throws from the Rows collection.
                Return CType(Me.Rows(index), X832ISQuaRow)
            End Get
        End Property
        '-
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base clone has its own DataColumn objects, so InitVars re-binds the typed fields
            ' to them by name; without it the clone's accessors would return Nothing or the source
            ' table's columns.
            Dim cln As X832ISQuaDataTable = CType(MyBase.Clone(), X832ISQuaDataTable)
            cln.InitVars()
            Return cln
        End Function
        '-
        Public Function NewX832ISQuaRow() As X832ISQuaRow
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds; the row starts
            ' detached, with column defaults such as Simulazione False, and is not counted until
            ' AddX832ISQuaRow.
            Return CType(Me.NewRow(), X832ISQuaRow)
        End Function
        '-
        Public Sub RemoveX832ISQuaRow(ByVal row As X832ISQuaRow)
            ' Rows.Remove drops the row outright instead of marking it Deleted, so no pending
            ' deletion is left for change tracking.
            Me.Rows.Remove(row)
        End Sub
        '-
        Public Sub AddX832ISQuaRow(ByVal row As X832ISQuaRow)
            ' A row that already belongs to a table, or that breaks a constraint, makes Rows.Add
            ' throw.
            Me.Rows.Add(row)
        End Sub
        '-
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates rows in collection order; each item comes back as Object and must be cast
            ' to X832ISQuaRow.
            Return Me.Rows.GetEnumerator
        End Function
        '-
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row this table creates passes through here, which is what makes the casts in
            ' Item and NewX832ISQuaRow valid.
            Return New X832ISQuaRow(builder)
        End Function
        '-
        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays, so the arrays it returns, such
            ' as those from Select, hold X832ISQuaRow elements.
            Return GetType(X832ISQuaRow)
        End Function
        '-
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' As with the other Ext getters, an absent key converts to 0.
                Return dc.ExtendedProperties("ExtTipoCampoOrg")
            End Get
        End Property
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' Lengths set by InitClass range from 0 to 16 for this table.
                Return dc.ExtendedProperties("ExtLenCampoOrg")
            End Get
        End Property
        Public ReadOnly Property ExtLenDec(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' Every column built here returns 2.
                Return dc.ExtendedProperties("ExtLenDec")
            End Get
        End Property
        Public ReadOnly Property ExtTipoValidita(ByVal dc As System.Data.DataColumn) As Integer
            Get
                ' Every column built here returns 0.
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property
        '-
        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' 61 equals the sum of this table's ExtLenCampoOrg values:
                ' 0+1+2+11+1+8+8+1+1+16+12; it is a constant, so it has to be updated by hand if a
                ' column length changes.
                Return 61
            End Get
        End Property
        '-
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As System.Data.DataColumn) As String
            Get
                ' All eleven columns built by InitClass set this entry, so it is Nothing only for
                ' columns from elsewhere.
                Return dc.ExtendedProperties("ExtDescrizioneOrg")
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <DebuggerStepThrough()>
    Partial Public Class X832ISQuaRow
        Inherits System.Data.DataRow
        '-
        '-
        '-
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator own table reference so the accessors below reach the typed column
            ' properties without a cast each time.
            dtX832ISQua = CType(Me.Table, X832ISQuaDataTable)
        End Sub
        '-
        Public Property X832_DB7602023TCO() As String
            Get
                Try
                    ' A DBNull cell fails the String conversion and reads as "".
                    Return CType(Me(dtX832ISQua.X832_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Empty input clears the cell to DBNull, so reading it back gives "".
                If Value = "" Then
                    Me(dtX832ISQua.X832_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        '-
        Public Property X832_FLAG() As String
            Get
                Try
                    ' Same null-to-empty reading as the other string properties of this row.
                    Return CType(Me(dtX832ISQua.X832_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX832ISQua.X832_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Keeps one character, which fits the column's MaxLength of 1, e.g. "XY" is
                    ' stored as "X".
                    Me(dtX832ISQua.X832_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        '-
        Public Property X832_Chiave() As String
            Get
                Try
                    ' Reads a null key cell as an empty string.
                    Return CType(Me(dtX832ISQua.X832_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX832ISQua.X832_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Left(Value, 2) keeps the value within the column's MaxLength of 2, e.g.
                    ' "ABC" is stored as "AB", so the assignment never raises the length error.
                    Me(dtX832ISQua.X832_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
    End Class

End Class
