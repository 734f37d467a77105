' Defines a typed DataTable and its typed row for one fixed-layout record of twenty columns.
' InitClass builds the columns in a set order and tags each with five extended properties: a
' source type code, a source length, a decimal count, a validity code and a description. The Ext*
' properties read these tags back by key. Rows are always built as X817ACFEntiRow through
' NewRowFromBuilder. Each row caches its table and reads and writes cells through the table's
' column properties, turning DBNull into an empty string, a zero-tick DateTime or False and
' storing those values back as DBNull.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X817ACFEntiDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the whole schema in one pass. The order of the Columns.Add calls fixes each
        ''' column's ordinal position, so reordering them changes column indexes for any caller that
        ''' uses ordinals. Every column gets the same five extended-property keys that the Ext*
        ''' properties below read back, and here ExtLenDec is 2 and ExtTipoValidita is 0 on every
        ''' column.
        ''' </summary>
        Private Sub InitClass()

            ' Unlike the other string columns, this one sets no MaxLength, and it records a source
            ' length and type code of 0.
            dcX817_DB7602023TCO = New DataColumn("X817_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX817_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX817_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO AC FORNITORI ENTI (Contabilita')")
            Me.Columns.Add(dcX817_DB7602023TCO)

            dcX817_FLAG = New DataColumn("X817_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength set, the DataTable rejects longer strings with an exception. The row
            ' setters cut values with Left to the same length, so what they store fits.
            dcX817_FLAG.MaxLength = 1
            dcX817_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX817_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX817_FLAG)

            ' Most string columns use type code 4, while this 1-character FLAG column above uses
            ' 1.
            dcX817_Chiave = New DataColumn("X817_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_Chiave.MaxLength = 2
            dcX817_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX817_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX817_Chiave)

            ' MaxLength 11 here matches the Left(Value, 11) in the X817_CodFis setter. Change both
            ' together or the setter will store values the column rejects or cuts short.
            dcX817_CodFis = New DataColumn("X817_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_CodFis.MaxLength = 11
            dcX817_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX817_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX817_CodFis)

            dcX817_SubIns = New DataColumn("X817_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_SubIns.MaxLength = 1
            dcX817_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX817_SubIns)

            ' Date columns carry no MaxLength, so their source length of 8 is kept only as
            ' metadata for ExtLenCampoOrg.
            dcX817_IniPer = New DataColumn("X817_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX817_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX817_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX817_IniPer)

            dcX817_FinPer = New DataColumn("X817_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX817_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX817_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX817_FinPer)

            ' Because of DefaultValue False, a new row reads False here and the cell holds False,
            ' not DBNull. The row setter stores DBNull for False, and the getter turns DBNull back
            ' into False.
            dcX817_Simulazione = New DataColumn("X817_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX817_Simulazione.DefaultValue = False
            dcX817_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX817_Simulazione)

            ' This string column carries type code 2, the code the date and decimal columns use,
            ' while most other string columns carry 4.
            dcX817_TipoDich = New DataColumn("X817_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_TipoDich.MaxLength = 1
            dcX817_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX817_TipoDich)

            ' The two 16-character columns pair with the Left(Value, 16) in the X817_CodFisC
            ' setter, whose cut must follow this MaxLength.
            dcX817_CodFisC = New DataColumn("X817_CodFisC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_CodFisC.MaxLength = 16
            dcX817_CodFisC.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_CodFisC.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX817_CodFisC.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CodFisC.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CodFisC.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE CONDOMINIO (CHIAVE)")
            Me.Columns.Add(dcX817_CodFisC)

            dcX817_CodFisF = New DataColumn("X817_CodFisF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_CodFisF.MaxLength = 16
            dcX817_CodFisF.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_CodFisF.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX817_CodFisF.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CodFisF.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CodFisF.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fiscale")
            Me.Columns.Add(dcX817_CodFisF)

            ' At 40 this column has the largest source length of the twenty, and that length
            ' counts toward the total returned by RetLenTab.
            dcX817_Cognome = New DataColumn("X817_Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_Cognome.MaxLength = 40
            dcX817_Cognome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Cognome.ExtendedProperties.Add("ExtLenCampoOrg", 40)
            dcX817_Cognome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Cognome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Cognome.ExtendedProperties.Add("ExtDescrizioneOrg", "Cognome/Denominazione")
            Me.Columns.Add(dcX817_Cognome)

            dcX817_Nome = New DataColumn("X817_Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_Nome.MaxLength = 18
            dcX817_Nome.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Nome.ExtendedProperties.Add("ExtLenCampoOrg", 18)
            dcX817_Nome.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Nome.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Nome.ExtendedProperties.Add("ExtDescrizioneOrg", "Nome")
            Me.Columns.Add(dcX817_Nome)

            dcX817_Sesso = New DataColumn("X817_Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_Sesso.MaxLength = 1
            dcX817_Sesso.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Sesso.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_Sesso.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Sesso.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Sesso.ExtendedProperties.Add("ExtDescrizioneOrg", "Sesso (M/F)")
            Me.Columns.Add(dcX817_Sesso)

            ' Same date layout as the two period columns: DateTime type, type code 2, source
            ' length 8 and no MaxLength.
            dcX817_DatNas = New DataColumn("X817_DatNas", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX817_DatNas.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_DatNas.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX817_DatNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_DatNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_DatNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Data di nascita (GGMMAAAA)")
            Me.Columns.Add(dcX817_DatNas)

            ' Four characters wide. Like every column added here, it is read back through its
            ' property in the block below.
            dcX817_CodComNas = New DataColumn("X817_CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_CodComNas.MaxLength = 4
            dcX817_CodComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_CodComNas.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX817_CodComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CodComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CodComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice ISTAT Comune (FACOLTATIVO)")
            Me.Columns.Add(dcX817_CodComNas)

            dcX817_ComNas = New DataColumn("X817_ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_ComNas.MaxLength = 28
            dcX817_ComNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_ComNas.ExtendedProperties.Add("ExtLenCampoOrg", 28)
            dcX817_ComNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_ComNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_ComNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Comune di nascita")
            Me.Columns.Add(dcX817_ComNas)

            dcX817_ProNas = New DataColumn("X817_ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_ProNas.MaxLength = 2
            dcX817_ProNas.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_ProNas.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX817_ProNas.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_ProNas.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_ProNas.ExtendedProperties.Add("ExtDescrizioneOrg", "Provincia di nascita")
            Me.Columns.Add(dcX817_ProNas)

            ' The one Decimal column has no MaxLength. Its source length of 12 and decimal count
            ' of 2 exist only as extended properties for callers of ExtLenCampoOrg and ExtLenDec.
            dcX817_ImpAcq = New DataColumn("X817_ImpAcq", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX817_ImpAcq.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_ImpAcq.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX817_ImpAcq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_ImpAcq.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_ImpAcq.ExtendedProperties.Add("ExtDescrizioneOrg", "Importo compl. acquisti beni servizi")
            Me.Columns.Add(dcX817_ImpAcq)

            ' Last column added, so it takes the highest ordinal. A column appended after it would
            ' also need RetLenTab changed, since that total is a literal.
            dcX817_CodEst = New DataColumn("X817_CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX817_CodEst.MaxLength = 3
            dcX817_CodEst.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_CodEst.ExtendedProperties.Add("ExtLenCampoOrg", 3)
            dcX817_CodEst.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CodEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CodEst.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice stato estero")
            Me.Columns.Add(dcX817_CodEst)

        End Sub

        ''' <summary>
        ''' Each of these read-only properties returns its column field unchanged. The row accessors
        ''' reach their cells only through these properties, so the fields must refer to this
        ''' table's own columns.
        ''' </summary>
        Public ReadOnly Property X817_DB7602023TCOColumn() As DataColumn
            Get
                Return dcX817_DB7602023TCO
            End Get
        End Property

        Public ReadOnly Property X817_FLAGColumn() As DataColumn
            Get
                Return dcX817_FLAG
            End Get
        End Property

        Public ReadOnly Property X817_ChiaveColumn() As DataColumn
            Get
                Return dcX817_Chiave
            End Get
        End Property

        Public ReadOnly Property X817_CodFisColumn() As DataColumn
            Get
                Return dcX817_CodFis
            End Get
        End Property

        Public ReadOnly Property X817_SubInsColumn() As DataColumn
            Get
                Return dcX817_SubIns
            End Get
        End Property

        Public ReadOnly Property X817_IniPerColumn() As DataColumn
            Get
                Return dcX817_IniPer
            End Get
        End Property

        Public ReadOnly Property X817_FinPerColumn() As DataColumn
            Get
                Return dcX817_FinPer
            End Get
        End Property

        Public ReadOnly Property X817_SimulazioneColumn() As DataColumn
            Get
                Return dcX817_Simulazione
            End Get
        End Property

        Public ReadOnly Property X817_TipoDichColumn() As DataColumn
            Get
                Return dcX817_TipoDich
            End Get
        End Property

        Public ReadOnly Property X817_CodFisCColumn() As DataColumn
            Get
                Return dcX817_CodFisC
            End Get
        End Property

        Public ReadOnly Property X817_CodFisFColumn() As DataColumn
            Get
                Return dcX817_CodFisF
            End Get
        End Property

        Public ReadOnly Property X817_CognomeColumn() As DataColumn
            Get
                Return dcX817_Cognome
            End Get
        End Property

        Public ReadOnly Property X817_NomeColumn() As DataColumn
            Get
                Return dcX817_Nome
            End Get
        End Property

        Public ReadOnly Property X817_SessoColumn() As DataColumn
            Get
                Return dcX817_Sesso
            End Get
        End Property

        Public ReadOnly Property X817_DatNasColumn() As DataColumn
            Get
                Return dcX817_DatNas
            End Get
        End Property

        Public ReadOnly Property X817_CodComNasColumn() As DataColumn
            Get
                Return dcX817_CodComNas
            End Get
        End Property

        Public ReadOnly Property X817_ComNasColumn() As DataColumn
            Get
                Return dcX817_ComNas
            End Get
        End Property

        Public ReadOnly Property X817_ProNasColumn() As DataColumn
            Get
                Return dcX817_ProNas
            End Get
        End Property

        Public ReadOnly Property X817_ImpAcqColumn() As DataColumn
            Get
                Return dcX817_ImpAcq
            End Get
        End Property

        Public ReadOnly Property X817_CodEstColumn() As DataColumn
            Get
                Return dcX817_CodEst
            End Get
        End Property
        ''' <summary>
        ''' Counts everything in Rows, which includes rows marked Deleted until AcceptChanges
        ''' removes them.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row of this table an
        ''' X817ACFEntiRow. An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X817ACFEntiRow
            Get
                Return CType(Me.Rows(index), X817ACFEntiRow)
            End Get
        End Property

        ''' <summary>
        ''' The copy's typed accessors read through bridator own column fields, so those must refer to
        ''' the copy's columns and not this table's. InitVars is run on the copy before it is
        ''' returned.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' MyBase.Clone creates a new instance of this table's runtime type, which is why the
            ' cast to X817ACFEntiDataTable holds.
            Dim dt As X817ACFEntiDataTable = CType(MyBase.Clone(), X817ACFEntiDataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' Returns a detached row that joins the table only through AddX817ACFEntiRow. Its
        ''' Simulazione cell already holds the column default False.
        ''' </summary>
        Public Function NewX817ACFEntiRow() As X817ACFEntiRow
            Return CType(Me.NewRow(), X817ACFEntiRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once, like Delete followed by AcceptChanges for that
        ''' row. No pending delete is left for later change tracking.
        ''' </summary>
        Public Sub RemoveX817ACFEntiRow(ByVal row As X817ACFEntiRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding fails if the row already belongs to a table or a string exceeds a column's
        ''' MaxLength; the typed setters avoid the second case by truncating.
        ''' </summary>
        Public Sub AddX817ACFEntiRow(ByVal row As X817ACFEntiRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object in Rows order. Each one is an X817ACFEntiRow, so a For Each
        ''' can declare that type.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable.NewRow and row loading both go through this factory. That is why every row
        ''' here is an X817ACFEntiRow and why the casts in Item and NewX817ACFEntiRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X817ACFEntiRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it allocates row arrays. It must stay in step
        ''' with the type NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X817ACFEntiRow)
        End Function

        ''' <summary>
        ''' Reads the tag set in InitClass by key. With Option Strict Off the stored Object converts
        ''' to Integer implicitly. A column without the key gives Nothing from the Hashtable-based
        ''' collection, which converts to 0.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoCampoOrg")
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenCampoOrg")
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenDec")
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property

        ''' <summary>
        ''' The literal 181 equals the sum of the ExtLenCampoOrg values set in InitClass:
        ''' 0+1+2+11+1+8+8+1+1+16+16+40+18+1+8+4+28+2+12+3. It is not computed, so changing a length
        ''' there leaves this value stale until it is edited too.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 181
            End Get
        End Property

        ''' <summary>
        ''' Returns the description stored in InitClass. A column without the key yields Nothing,
        ''' not an empty string.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return dc.ExtendedProperties("ExtDescrizioneOrg")
            End Get
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X817ACFEntiRow
        Inherits DataRow


        ''' <summary>
        ''' Typed row. It holds bridator table typed as X817ACFEntiDataTable so each accessor can reach
        ''' bridator column through the table's properties.
        ''' </summary>
        Private dtX817ACFEnti As X817ACFEntiDataTable

        ''' <summary>
        ''' Friend, so rows come only from the table's factory. The base constructor attaches the
        ''' builder's table, and that table is cast once here and reused by every accessor.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            dtX817ACFEnti = CType(Me.Table, X817ACFEntiDataTable)

        End Sub
        Public Property X817_DB7602023TCO() As String
            Get
                ' CType on a DBNull cell throws InvalidCastException, and this Catch turns it into
                ' an empty string, so a null cell and an empty value read the same.
                Try
                    Return CType(Me(dtX817ACFEnti.X817_DB7602023TCOColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In VB a Nothing argument also compares equal to an empty string, so both Nothing
                ' and "" store DBNull.
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_DB7602023TCOColumn) = Convert.DBNull
                Else
                    Me(dtX817ACFEnti.X817_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        Public Property X817_FLAG() As String
            Get
                Try
                    ' The same DBNull-to-empty mapping applies to every string getter in this row.
                    Return CType(Me(dtX817ACFEnti.X817_FLAGColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_FLAGColumn) = Convert.DBNull
                Else
                    ' Left keeps at most one character, matching MaxLength 1; "XY" is stored as
                    ' "X".
                    Me(dtX817ACFEnti.X817_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X817_Chiave() As String
            Get
                Try
                    Return CType(Me(dtX817ACFEnti.X817_ChiaveColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_ChiaveColumn) = Convert.DBNull
                Else
                    ' "ABC" is stored as "AB". A one-character value is stored unchanged, since
                    ' Left never pads.
                    Me(dtX817ACFEnti.X817_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        Public Property X817_CodFis() As String
            Get
                Try
                    Return CType(Me(dtX817ACFEnti.X817_CodFisColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_CodFisColumn) = Convert.DBNull
                Else
                    ' Cuts to 11 characters, so a 16-character value keeps only its first 11 and
                    ' stays within MaxLength 11.
                    Me(dtX817ACFEnti.X817_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
        Public Property X817_SubIns() As String
            Get
                Try
                    Return CType(Me(dtX817ACFEnti.X817_SubInsColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_SubInsColumn) = Convert.DBNull
                Else
                    ' One character kept, matching the column's MaxLength of 1.
                    Me(dtX817ACFEnti.X817_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X817_IniPer() As DateTime
            Get
                Try
                    ' A DBNull cell fails the DateTime cast, and the Catch returns New
                    ' DateTime(0), the zero-tick value equal to DateTime.MinValue.
                    Return CType(Me(dtX817ACFEnti.X817_IniPerColumn), DateTime)
                Catch ex As InvalidCastException
                    Return New DateTime(0)
                End Try
            End Get
            Set(ByVal Value As DateTime)
                ' New DateTime(0) acts as the null marker. Writing it stores DBNull and reading
                ' DBNull returns it, so the pair round-trips, and the cell itself never holds
                ' DateTime.MinValue.
                If Value = New DateTime(0) Then
                    Me(dtX817ACFEnti.X817_IniPerColumn) = Convert.DBNull
                Else
                    Me(dtX817ACFEnti.X817_IniPerColumn) = Value
                End If
            End Set
        End Property
        Public Property X817_FinPer() As DateTime
            Get
                Try
                    Return CType(Me(dtX817ACFEnti.X817_FinPerColumn), DateTime)
                Catch ex As InvalidCastException
                    Return New DateTime(0)
                End Try
            End Get
            Set(ByVal Value As DateTime)
                ' Same zero-tick rule as X817_IniPer. Nothing here compares this date with the
                ' start date.
                If Value = New DateTime(0) Then
                    Me(dtX817ACFEnti.X817_FinPerColumn) = Convert.DBNull
                Else
                    Me(dtX817ACFEnti.X817_FinPerColumn) = Value
                End If
            End Set
        End Property
        Public Property X817_Simulazione() As Boolean
            Get
                Try
                    ' Casting DBNull to Boolean throws, so a null cell reads as False.
                    Return CType(Me(dtX817ACFEnti.X817_SimulazioneColumn), Boolean)
                Catch ex As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is stored as DBNull, not as False. After this setter the cell differs from
                ' a new row's default False, even though both read False here. Code that reads the
                ' cell directly or filters on it sees the difference.
                If Value = False Then
                    Me(dtX817ACFEnti.X817_SimulazioneColumn) = Convert.DBNull
                Else
                    Me(dtX817ACFEnti.X817_SimulazioneColumn) = Value
                End If
            End Set
        End Property
        Public Property X817_TipoDich() As String
            Get
                Try
                    Return CType(Me(dtX817ACFEnti.X817_TipoDichColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_TipoDichColumn) = Convert.DBNull
                Else
                    ' Keeps one character, within MaxLength 1, so "AB" becomes "A".
                    Me(dtX817ACFEnti.X817_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        Public Property X817_CodFisC() As String
            Get
                Try
                    Return CType(Me(dtX817ACFEnti.X817_CodFisCColumn), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Nothing or an empty string stores DBNull, as in the other string setters, and
                ' the getter then reads it back as "".
                If Value = "" Then
                    Me(dtX817ACFEnti.X817_CodFisCColumn) = Convert.DBNull
                Else
                    ' Truncates to 16 characters, so a 20-character value keeps only bridator first 16.
                    Me(dtX817ACFEnti.X817_CodFisCColumn) = Left(Value, 16)
                End If
            End Set
        End Property
    End Class

End Class
