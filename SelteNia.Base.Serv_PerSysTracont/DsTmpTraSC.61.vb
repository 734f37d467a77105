' Defines typed DataSet pieces for fixed-length records: a row type over the X832ISQua table, and
' a table and row pair for X833ErogSoc. The X833 table builds its columns once in InitClass and
' tags each one with extended properties: a type code, a field width, a decimal count, a validity
' code and a label. The Ext... accessors read these back when a record is laid out. Rows come from
' NewRow through NewRowFromBuilder, so they are the typed row, which keeps its owning table to
' reach the columns. Each row property stores "empty" values ("", zero, False, the zero-tick Date)
' as DBNull and reads DBNull back as those values, so callers never see DBNull. Strings are cut to
' their field width.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X832ISQuaRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table that every property below reads its column from. It must be set before any
        ''' property is used, or the column lookup fails on Nothing.
        ''' </summary>
        Private dtX832ISQua As X832ISQuaDataTable

#Region "Classe X832"


#Region "X832_CodFis"
        ''' <summary>
        ''' Read: a DBNull cell can't be cast to String and raises InvalidCastException, which is
        ''' caught and turned into "". Write: "" (and Nothing, which VB compares equal to "") clears
        ''' the cell to DBNull; other values keep only their first 11 characters.
        ''' </summary>
        Public Property X832_CodFis() As String
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Writing "" stores DBNull rather than an empty string, so a later read gives ""
                ' again through the cast failure in the getter.
                If Value = "" Then
                    Me(dtX832ISQua.X832_CodFisColumn) = Convert.DBNull
                Else
                    ' Left returns the whole string when it is shorter than the limit.
                    ' "123456789012345" becomes "12345678901", and "ABC" stays "ABC".
                    Me(dtX832ISQua.X832_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
#End Region

#Region "X832_SubIns"
        ''' <summary>
        ''' Same read and write rules as X832_CodFis, but the width is one character: "XY" is stored
        ''' as "X".
        ''' </summary>
        Public Property X832_SubIns() As String
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX832ISQua.X832_SubInsColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
#End Region

#Region "X832_IniPer"
        ''' <summary>
        ''' A DBNull cell fails the Date cast and reads as the zero-tick Date. Writing that same
        ''' value clears the cell, so "no date" round-trips through DBNull.
        ''' </summary>
        Public Property X832_IniPer() As Date
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_IniPerColumn), Date)
                Catch e As InvalidCastException
                    Return #12:00:00 AM#
                End Try
            End Get
            Set(ByVal Value As Date)
                ' The literal has no date part, so it is the zero-tick value. The comparison
                ' checks date and time together, so midnight on any other day is stored as given
                ' and is not cleared.
                If Value = #12:00:00 AM# Then
                    Me(dtX832ISQua.X832_IniPerColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_IniPerColumn) = Value
                End If
            End Set
        End Property
#End Region

#Region "X832_FinPer"
        ''' <summary>
        ''' Same DBNull and zero-tick Date mapping as X832_IniPer, applied to the end column.
        ''' </summary>
        Public Property X832_FinPer() As Date
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_FinPerColumn), Date)
                Catch e As InvalidCastException
                    Return #12:00:00 AM#
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = #12:00:00 AM# Then
                    Me(dtX832ISQua.X832_FinPerColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_FinPerColumn) = Value
                End If
            End Set
        End Property
#End Region

#Region "X832_Simulazione"
        ''' <summary>
        ''' False and DBNull mean the same here: writing False clears the cell, and a DBNull cell
        ''' reads as False. Only True is ever stored as a value.
        ''' </summary>
        Public Property X832_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is stored as DBNull, not as a Boolean, so any code that checks the cell
                ' for DBNull sees False rows as empty.
                If Value = False Then
                    Me(dtX832ISQua.X832_SimulazioneColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_SimulazioneColumn) = Value
                End If
            End Set
        End Property
#End Region

#Region "X832_TipoDich"
        ''' <summary>
        ''' One-character field: "" clears to DBNull, and longer input keeps its first character.
        ''' </summary>
        Public Property X832_TipoDich() As String
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX832ISQua.X832_TipoDichColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
#End Region

#Region "X832_CodFiscale"
        ''' <summary>
        ''' Same string rules as X832_CodFis, but the cut is at 16 characters, so
        ''' "ABCDEFGHIJKLMNOPQ" (17) is stored as "ABCDEFGHIJKLMNOP".
        ''' </summary>
        Public Property X832_CodFiscale() As String
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_CodFiscaleColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX832ISQua.X832_CodFiscaleColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_CodFiscaleColumn) = Left(Value, 16)
                End If
            End Set
        End Property
#End Region

#Region "X832_GEIE"
        ''' <summary>
        ''' A DBNull cell fails the Decimal cast and reads as 0. Writing 0 clears the cell, so a
        ''' stored amount of zero can't be told apart from a missing one.
        ''' </summary>
        Public Property X832_GEIE() As Decimal
            Get
                Try
                    Return CType(Me(dtX832ISQua.X832_GEIEColumn), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The test is numeric, so 0, 0.00 and -0 all count as zero and are all stored as
                ' DBNull.
                If Value = 0 Then
                    Me(dtX832ISQua.X832_GEIEColumn) = Convert.DBNull
                Else
                    Me(dtX832ISQua.X832_GEIEColumn) = Value
                End If
            End Set
        End Property
#End Region

#End Region

    End Class
    ''' <summary>
    ''' Typed table for the political-party donation records. Every column carries ExtLenCampoOrg,
    ''' bridator width in the fixed-length record, and RetLenTab must stay equal to the sum of those
    ''' widths.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X833ErogSocDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds one column of this table. InitClass creates and sets them, and InitVars
        ''' rebinds them by name on instances that were built another way.
        ''' </summary>
        Private dcX833_DB7602023TCO As DataColumn
        Private dcX833_FLAG As DataColumn
        Private dcX833_Chiave As DataColumn
        Private dcX833_CodFis As DataColumn
        Private dcX833_SubIns As DataColumn
        Private dcX833_IniPer As DataColumn
        Private dcX833_FinPer As DataColumn
        Private dcX833_Simulazione As DataColumn
        Private dcX833_TipoDich As DataColumn
        Private dcX833_CodFiscale As DataColumn
        Private dcX833_Erogazioni As DataColumn

        ''' <summary>
        ''' Builds the full column set through InitClass. The fields are assigned there directly, so
        ''' InitVars isn't needed on this path. NomeDatabase and OrdineAggiornamento are set to ""
        ''' and 0.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X833ErogSoc")
            InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Copies only the name of the given table, not its columns. The column fields stay Nothing
        ''' until columns with the matching names exist and InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub


        ''' <summary>
        ''' Binds each field to the column of the same name in this instance. A name missing from
        ''' Columns leaves bridator field Nothing, and the matching ...Column property then returns
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()

            ' Columns(name) returns Nothing for a name that isn't present, so a missing column
            ' does not raise an error here. The failure appears later, when a row accessor uses
            ' it.
            Me.dcX833_DB7602023TCO = MyBase.Columns("X833_DB7602023TCO")
            Me.dcX833_FLAG = MyBase.Columns("X833_FLAG")
            Me.dcX833_Chiave = MyBase.Columns("X833_Chiave")
            Me.dcX833_CodFis = MyBase.Columns("X833_CodFis")
            Me.dcX833_SubIns = MyBase.Columns("X833_SubIns")
            Me.dcX833_IniPer = MyBase.Columns("X833_IniPer")
            Me.dcX833_FinPer = MyBase.Columns("X833_FinPer")
            Me.dcX833_Simulazione = MyBase.Columns("X833_Simulazione")
            Me.dcX833_TipoDich = MyBase.Columns("X833_TipoDich")
            Me.dcX833_CodFiscale = MyBase.Columns("X833_CodFiscale")
            Me.dcX833_Erogazioni = MyBase.Columns("X833_Erogazioni")
        End Sub


        ''' <summary>
        ''' Adds the columns in a fixed order, which is also the order of the fields in the
        ''' fixed-length record. Each column's ExtLenCampoOrg is its width in that record.
        ''' </summary>
        Private Sub InitClass()

            ' This first column has width 0 and no MaxLength, so it adds nothing to the RetLenTab
            ' total and takes no space in the record.
            Me.dcX833_DB7602023TCO = New DataColumn("X833_DB7602023TCO", GetType(System.String), Nothing, MappingType.Element)
            Me.dcX833_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX833_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX833_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "EROG. LIBERALI PARTITI POLITICI (SC)")

            ' Columns.Add makes the column part of this table. Without it, the field would point
            ' at a column that the rows can't hold.
            MyBase.Columns.Add(Me.dcX833_DB7602023TCO)

            Me.dcX833_FLAG = New DataColumn("X833_FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' With MaxLength set, the DataColumn rejects longer strings with an ArgumentException.
            ' The row setters cut values with Left so that they stay within it.
            Me.dcX833_FLAG.MaxLength = 1
            Me.dcX833_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX833_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX833_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")

            MyBase.Columns.Add(Me.dcX833_FLAG)

            Me.dcX833_Chiave = New DataColumn("X833_Chiave", GetType(System.String), Nothing, MappingType.Element)
            Me.dcX833_Chiave.MaxLength = 2
            Me.dcX833_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX833_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX833_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")

            MyBase.Columns.Add(Me.dcX833_Chiave)

            Me.dcX833_CodFis = New DataColumn("X833_CodFis", GetType(System.String), Nothing, MappingType.Element)
            Me.dcX833_CodFis.MaxLength = 11
            Me.dcX833_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX833_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX833_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")

            MyBase.Columns.Add(Me.dcX833_CodFis)

            Me.dcX833_SubIns = New DataColumn("X833_SubIns", GetType(System.String), Nothing, MappingType.Element)
            Me.dcX833_SubIns.MaxLength = 1
            Me.dcX833_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX833_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX833_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")

            MyBase.Columns.Add(Me.dcX833_SubIns)

            ' Date columns have no MaxLength. Their record width of 8 comes only from
            ' ExtLenCampoOrg, and a formatter has to produce the 8 characters.
            Me.dcX833_IniPer = New DataColumn("X833_IniPer", GetType(System.DateTime), Nothing, MappingType.Element)
            Me.dcX833_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX833_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX833_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")

            MyBase.Columns.Add(Me.dcX833_IniPer)

            Me.dcX833_FinPer = New DataColumn("X833_FinPer", GetType(System.DateTime), Nothing, MappingType.Element)
            Me.dcX833_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX833_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX833_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")

            MyBase.Columns.Add(Me.dcX833_FinPer)

            ' The Boolean field takes 1 position in the record (ExtLenCampoOrg 1).
            Me.dcX833_Simulazione = New DataColumn("X833_Simulazione", GetType(System.Boolean), Nothing, MappingType.Element)
            ' New rows start at False instead of DBNull. Because the setter stores False as
            ' DBNull, a row's cell can hold either one, and both read as False.
            Me.dcX833_Simulazione.DefaultValue = False
            Me.dcX833_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX833_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX833_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")

            MyBase.Columns.Add(Me.dcX833_Simulazione)

            Me.dcX833_TipoDich = New DataColumn("X833_TipoDich", GetType(System.String), Nothing, MappingType.Element)
            Me.dcX833_TipoDich.MaxLength = 1
            Me.dcX833_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX833_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX833_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")

            MyBase.Columns.Add(Me.dcX833_TipoDich)

            Me.dcX833_CodFiscale = New DataColumn("X833_CodFiscale", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength 11 here matches the record width of 11 set just below.
            Me.dcX833_CodFiscale.MaxLength = 11
            Me.dcX833_CodFiscale.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX833_CodFiscale.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX833_CodFiscale.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_CodFiscale.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_CodFiscale.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")

            MyBase.Columns.Add(Me.dcX833_CodFiscale)

            ' The Decimal column has width 12 and ExtLenDec 2, the same decimal count that every
            ' column in this table carries.
            Me.dcX833_Erogazioni = New DataColumn("X833_Erogazioni", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.dcX833_Erogazioni.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX833_Erogazioni.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX833_Erogazioni.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX833_Erogazioni.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX833_Erogazioni.ExtendedProperties.Add("ExtDescrizioneOrg", "Erogazioni")

            MyBase.Columns.Add(Me.dcX833_Erogazioni)

        End Sub

        ''' <summary>
        ''' Each ...Column property returns the cached field. Row accessors use it to index cells
        ''' without a lookup by name.
        ''' </summary>
        Public ReadOnly Property X833_DB7602023TCOColumn() As DataColumn
            Get
                Return Me.dcX833_DB7602023TCO
            End Get
        End Property
        Public ReadOnly Property X833_FLAGColumn() As DataColumn
            Get
                Return Me.dcX833_FLAG
            End Get
        End Property

        Public ReadOnly Property X833_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX833_Chiave
            End Get
        End Property
        Public ReadOnly Property X833_CodFisColumn() As DataColumn
            Get
                Return Me.dcX833_CodFis
            End Get
        End Property
        Public ReadOnly Property X833_SubInsColumn() As DataColumn
            Get
                Return Me.dcX833_SubIns
            End Get
        End Property
        Public ReadOnly Property X833_IniPerColumn() As DataColumn
            Get
                Return Me.dcX833_IniPer
            End Get
        End Property
        Public ReadOnly Property X833_FinPerColumn() As DataColumn
            Get
                Return Me.dcX833_FinPer
            End Get
        End Property
        Public ReadOnly Property X833_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX833_Simulazione
            End Get
        End Property
        Public ReadOnly Property X833_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX833_TipoDich
            End Get
        End Property
        Public ReadOnly Property X833_CodFiscaleColumn() As DataColumn
            Get
                Return Me.dcX833_CodFiscale
            End Get
        End Property
        Public ReadOnly Property X833_ErogazioniColumn() As DataColumn
            Get
                Return Me.dcX833_Erogazioni
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted, because DataRowCollection still
        ''' holds them until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' fails in Rows before the cast.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X833ErogSocRow
            Get
                Return CType(Me.Rows(index), X833ErogSocRow)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema into a new instance of this class. InitVars then
        ''' points the fields at the copy's own columns, so typed accessors on the clone don't reach
        ''' back into this table.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As X833ErogSocDataTable = CType(MyBase.Clone, X833ErogSocDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast to X833ErogSocRow always
        ''' succeeds. The row is detached until AddX833ErogSocRow is called.
        ''' </summary>
        Public Function NewX833ErogSocRow() As X833ErogSocRow
            Return CType(Me.NewRow, X833ErogSocRow)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row from the collection at once, without leaving it marked as
        ''' Deleted.
        ''' </summary>
        Public Sub RemoveX833ErogSocRow(ByVal row As X833ErogSocRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding a row that belongs to another table, or one already in this table, is rejected by
        ''' Rows.Add.
        ''' </summary>
        Public Sub AddX833ErogSocRow(ByVal row As X833ErogSocRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Gives For Each over this table the raw rows, which the loop must cast to X833ErogSocRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, which is how rows from NewRow and from
        ''' loaded data become X833ErogSocRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X833ErogSocRow(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it builds typed arrays of rows, for example from Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X833ErogSocRow)
        End Function


        ''' <summary>
        ''' Reads the type code set in InitClass. A key that isn't present gives Nothing, which
        ''' CType turns into 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Record width of the column. For example, X833_CodFis gives 11, X833_IniPer gives 8 and
        ''' X833_DB7602023TCO gives 0.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Decimal count of the column. It is 2 for every column that InitClass creates.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Validity code of the column. InitClass sets it to 0 on every column.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        ''' <summary>
        ''' Fixed record length: 0 + 1 + 2 + 11 + 1 + 8 + 8 + 1 + 1 + 11 + 12 = 56, summed over the
        ''' ExtLenCampoOrg values in column order. It is a literal, so adding or resizing a column
        ''' means changing it by hand.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 56
            End Get
        End Property

        ''' <summary>
        ''' Label stored with the column. A key that isn't present gives Nothing, not an empty
        ''' string.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property

    End Class
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X833ErogSocRow
        Inherits DataRow

        ''' <summary>
        ''' Casts the owning table once so each accessor can reach bridator typed column.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to its builder's table, so Me.Table is set
            ' before the cast on the next line.
            MyBase.New(rb)
            ' Succeeds because rows are created only through NewRowFromBuilder of an
            ' X833ErogSocDataTable.
            Me.dtX833ErogSoc = CType(Me.Table, X833ErogSocDataTable)
        End Sub

#Region "Classe X833"

#Region "X833_DB7602023TCO"
        ''' <summary>
        ''' Reads follow the usual DBNull-to-"" mapping. On write, "" clears the cell and other
        ''' values go through Left with length 0.
        ''' </summary>
        Public Property X833_DB7602023TCO() As String
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX833ErogSoc.X833_DB7602023TCOColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
#End Region

#Region "X833_FLAG"
        ''' <summary>
        ''' One-character field: "" clears to DBNull, and "AB" is stored as "A". This matches the
        ''' column's MaxLength of 1.
        ''' </summary>
        Public Property X833_FLAG() As String
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX833ErogSoc.X833_FLAGColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
#End Region

#Region "X833_Chiave"
        ''' <summary>
        ''' Two-character key: "" clears to DBNull, and "123" is stored as "12", within the column's
        ''' MaxLength of 2.
        ''' </summary>
        Public Property X833_Chiave() As String
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX833ErogSoc.X833_ChiaveColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
#End Region

#Region "X833_CodFis"
        ''' <summary>
        ''' Cuts to 11 characters, the column's MaxLength, so assigning a longer code never raises
        ''' the column's length error.
        ''' </summary>
        Public Property X833_CodFis() As String
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX833ErogSoc.X833_CodFisColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
#End Region

#Region "X833_SubIns"
        ''' <summary>
        ''' One-character field with the same DBNull mapping: "" clears the cell, and only the first
        ''' character of longer input is kept.
        ''' </summary>
        Public Property X833_SubIns() As String
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX833ErogSoc.X833_SubInsColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
#End Region

#Region "X833_IniPer"
        ''' <summary>
        ''' A DBNull cell reads as the zero-tick Date, and writing that value clears the cell. Any
        ''' other date, midnight included, is stored unchanged.
        ''' </summary>
        Public Property X833_IniPer() As Date
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_IniPerColumn), Date)
                Catch e As InvalidCastException
                    Return #12:00:00 AM#
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = #12:00:00 AM# Then
                    Me(dtX833ErogSoc.X833_IniPerColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_IniPerColumn) = Value
                End If
            End Set
        End Property
#End Region

#Region "X833_FinPer"
        ''' <summary>
        ''' Same Date mapping as X833_IniPer, applied to the end column.
        ''' </summary>
        Public Property X833_FinPer() As Date
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_FinPerColumn), Date)
                Catch e As InvalidCastException
                    Return #12:00:00 AM#
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = #12:00:00 AM# Then
                    Me(dtX833ErogSoc.X833_FinPerColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_FinPerColumn) = Value
                End If
            End Set
        End Property
#End Region

#Region "X833_Simulazione"
        ''' <summary>
        ''' Only True is stored as a value. False is written as DBNull, and a DBNull cell or the
        ''' column default both read as False.
        ''' </summary>
        Public Property X833_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(dtX833ErogSoc.X833_SimulazioneColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_SimulazioneColumn) = Value
                End If
            End Set
        End Property
#End Region

#Region "X833_TipoDich"
        ''' <summary>
        ''' One-character field: "" clears to DBNull, and longer input keeps only its first
        ''' character, within MaxLength 1.
        ''' </summary>
        Public Property X833_TipoDich() As String
            Get
                Try
                    Return CType(Me(dtX833ErogSoc.X833_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX833ErogSoc.X833_TipoDichColumn) = Convert.DBNull
                Else
                    Me(dtX833ErogSoc.X833_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
#End Region

#End Region

    End Class

End Class
