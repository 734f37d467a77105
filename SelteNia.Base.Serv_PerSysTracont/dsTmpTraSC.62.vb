' Describes a record layout as a typed DataTable nested in the dsTmpTraSC dataset, plus a typed
' row class that reads and writes its string fields. InitClass builds each DataColumn and tags it
' with extended properties: the original field's type code, length, decimals, validity code and
' description. It adds the columns in a fixed order, and that order sets each column's ordinal.
' The typed column properties and the Ext accessors read those objects and tags back, and
' RetLenTab reports the summed field length. Rows come from NewRowFromBuilder, so each row keeps
' its owning table and reaches columns through it.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X835ISExpDataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Creates every column, sets its extended properties and appends it to Columns, so the Add
        ''' order is the ordinal order. The typed column properties return Nothing until this has
        ''' run, because their backing fields start as Nothing. Every tag is added with
        ''' ExtendedProperties.Add, which rejects a key that is already present, so running this
        ''' twice on the same column objects would fail. ExtLenDec is 2 on every column here,
        ''' strings and dates included, so it cannot tell numeric columns apart from the rest.
        ''' </summary>
        Private Sub InitClass()
            ' This column has no MaxLength and an ExtLenCampoOrg of 0, so it adds nothing to the
            ' 219 returned by RetLenTab.
            dcX835_DB7602023TCO = New DataColumn("X835_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX835_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX835_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX835_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "PROSPETTO IRAP IS1-IS11")
            Me.Columns.Add(dcX835_DB7602023TCO)
            dcX835_FLAG = New DataColumn("X835_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength matches ExtLenCampoOrg (1). A DataColumn rejects a longer string with an
            ' ArgumentException, which is why the typed setter truncates before it assigns.
            dcX835_FLAG.MaxLength = 1
            dcX835_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX835_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX835_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX835_FLAG)
            dcX835_Chiave = New DataColumn("X835_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength 2 matches ExtLenCampoOrg 2, and the X835_Chiave setter cuts input to the
            ' same width.
            dcX835_Chiave.MaxLength = 2
            dcX835_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX835_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX835_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX835_Chiave)
            dcX835_CodFis = New DataColumn("X835_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX835_CodFis.MaxLength = 11
            dcX835_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX835_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX835_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX835_CodFis)
            dcX835_SubIns = New DataColumn("X835_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX835_SubIns.MaxLength = 1
            dcX835_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX835_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX835_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX835_SubIns)
            ' The date columns carry an original length of 8 in their tags, but MaxLength is left
            ' at its default because it limits only string values.
            dcX835_IniPer = New DataColumn("X835_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX835_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX835_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX835_IniPer)
            dcX835_FinPer = New DataColumn("X835_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX835_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX835_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX835_FinPer)
            ' DefaultValue False means a row from NewX835ISExpRow starts with False here rather
            ' than DBNull, so readers of a fresh row see a real Boolean. Its original length tag
            ' is 1.
            dcX835_Simulazione = New DataColumn("X835_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX835_Simulazione.DefaultValue = False
            dcX835_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX835_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX835_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX835_Simulazione)
            ' This string column carries type code 2, the same code as the Decimal and DateTime
            ' columns. The code comes from the metadata, not from the .NET type, so neither can be
            ' inferred from the other.
            dcX835_TipoDich = New DataColumn("X835_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX835_TipoDich.MaxLength = 1
            dcX835_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX835_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX835_TipoDich)
            ' The filler columns are Decimal with original lengths of 6 or 12. They still count
            ' toward the RetLenTab total, so removing or resizing one changes the sum that
            ' RetLenTab must match.
            dcX835_Filler02 = New DataColumn("X835_Filler02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler02.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler02.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX835_Filler02.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler02.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler02.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler02)
            dcX835_IS1c2 = New DataColumn("X835_IS1c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS1c2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS1c2.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS1c2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS1c2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IS1c2.ExtendedProperties.Add("ExtDescrizioneOrg", "IS1 col.2 Contrib. assic. deduz.")
            Me.Columns.Add(dcX835_IS1c2)
            dcX835_Filler03 = New DataColumn("X835_Filler03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler03.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler03.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX835_Filler03.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler03.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler03.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler03)
            ' X835_Filler01 is added after X835_Filler03, so its ordinal follows Filler03 whatever
            ' number its name carries. Code that reads columns by position must follow this Add
            ' order, not the names.
            dcX835_Filler01 = New DataColumn("X835_Filler01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler01.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler01.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_Filler01.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler01.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler01.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler01)
            dcX835_Filler04 = New DataColumn("X835_Filler04", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler04.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler04.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_Filler04.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler04.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler04.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler04)
            dcX835_Filler05 = New DataColumn("X835_Filler05", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler05.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler05.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_Filler05.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler05.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler05.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler05)
            dcX835_IS4DiCui = New DataColumn("X835_IS4DiCui", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS4DiCui.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS4DiCui.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS4DiCui.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS4DiCui.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IS4DiCui.ExtendedProperties.Add("ExtDescrizioneOrg", "IS4 di cui att. commerc. (solo x ENC)")
            Me.Columns.Add(dcX835_IS4DiCui)
            dcX835_Filler06 = New DataColumn("X835_Filler06", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler06.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler06.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX835_Filler06.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler06.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler06.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler06)
            dcX835_IS4DiCuiAdd = New DataColumn("X835_IS4DiCuiAdd", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS4DiCuiAdd.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS4DiCuiAdd.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS4DiCuiAdd.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS4DiCuiAdd.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IS4DiCuiAdd.ExtendedProperties.Add("ExtDescrizioneOrg", "IS4 col.2 Sp.di cui personale ricerca")
            Me.Columns.Add(dcX835_IS4DiCuiAdd)
            dcX835_IS4c3 = New DataColumn("X835_IS4c3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS4c3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS4c3.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS4c3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS4c3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IS4c3.ExtendedProperties.Add("ExtDescrizioneOrg", "IS4 col.3 Sp.appr/disab/ricerca deduz.")
            Me.Columns.Add(dcX835_IS4c3)
            dcX835_IS5c2 = New DataColumn("X835_IS5c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS5c2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS5c2.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS5c2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS5c2.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The number inside this description text is only a label stored in the tag, and no
            ' code here uses it in a calculation.
            dcX835_IS5c2.ExtendedProperties.Add("ExtDescrizioneOrg", "IS5 col.2 Deduz.1850 euro fino 5 dip.")
            Me.Columns.Add(dcX835_IS5c2)
            dcX835_Filler07 = New DataColumn("X835_Filler07", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler07.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler07.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX835_Filler07.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler07.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler07.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler07)
            dcX835_Filler08 = New DataColumn("X835_Filler08", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler08.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler08.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_Filler08.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler08.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler08.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler08)
            dcX835_Filler09 = New DataColumn("X835_Filler09", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_Filler09.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_Filler09.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX835_Filler09.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_Filler09.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_Filler09.ExtendedProperties.Add("ExtDescrizioneOrg", "FILLER")
            Me.Columns.Add(dcX835_Filler09)
            dcX835_LavStag = New DataColumn("X835_LavStag", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_LavStag.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_LavStag.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_LavStag.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_LavStag.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_LavStag.ExtendedProperties.Add("ExtDescrizioneOrg", "IS7 col.2 di cui Lav. stagionali")
            Me.Columns.Add(dcX835_LavStag)
            dcX835_DedCosRes = New DataColumn("X835_DedCosRes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_DedCosRes.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_DedCosRes.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_DedCosRes.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_DedCosRes.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_DedCosRes.ExtendedProperties.Add("ExtDescrizioneOrg", "IS7 col.3 Deduz.costo residuo importo")
            Me.Columns.Add(dcX835_DedCosRes)
            dcX835_IS9 = New DataColumn("X835_IS9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS9.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS9.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS9.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS9.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IS9.ExtendedProperties.Add("ExtDescrizioneOrg", "IS9 col.1 Somma ecced.rispetto retrib.")
            Me.Columns.Add(dcX835_IS9)
            dcX835_IS11c2 = New DataColumn("X835_IS11c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX835_IS11c2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX835_IS11c2.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX835_IS11c2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX835_IS11c2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX835_IS11c2.ExtendedProperties.Add("ExtDescrizioneOrg", "IS11 col.2 Ammontare retribuz. Italia")
            ' This is the last column added. Summing ExtLenCampoOrg over all the columns above
            ' gives 219, the value RetLenTab returns.
            Me.Columns.Add(dcX835_IS11c2)
        End Sub
        ''' <summary>
        ''' Each of these read-only properties returns the DataColumn field that InitClass assigns,
        ''' and the row class uses them to index its values. Other code can also use them with the
        ''' Ext accessors below.
        ''' </summary>
        Public ReadOnly Property X835_DB7602023TCOColumn() As DataColumn
            Get
                Return dcX835_DB7602023TCO
            End Get
        End Property
        Public ReadOnly Property X835_FLAGColumn() As DataColumn
            Get
                Return dcX835_FLAG
            End Get
        End Property
        Public ReadOnly Property X835_ChiaveColumn() As DataColumn
            Get
                Return dcX835_Chiave
            End Get
        End Property
        Public ReadOnly Property X835_CodFisColumn() As DataColumn
            Get
                Return dcX835_CodFis
            End Get
        End Property
        Public ReadOnly Property X835_SubInsColumn() As DataColumn
            Get
                Return dcX835_SubIns
            End Get
        End Property
        Public ReadOnly Property X835_IniPerColumn() As DataColumn
            Get
                Return dcX835_IniPer
            End Get
        End Property
        Public ReadOnly Property X835_FinPerColumn() As DataColumn
            Get
                Return dcX835_FinPer
            End Get
        End Property
        Public ReadOnly Property X835_SimulazioneColumn() As DataColumn
            Get
                Return dcX835_Simulazione
            End Get
        End Property
        Public ReadOnly Property X835_TipoDichColumn() As DataColumn
            Get
                Return dcX835_TipoDich
            End Get
        End Property
        Public ReadOnly Property X835_Filler02Column() As DataColumn
            Get
                Return dcX835_Filler02
            End Get
        End Property
        Public ReadOnly Property X835_IS1c2Column() As DataColumn
            Get
                Return dcX835_IS1c2
            End Get
        End Property
        Public ReadOnly Property X835_Filler03Column() As DataColumn
            Get
                Return dcX835_Filler03
            End Get
        End Property
        Public ReadOnly Property X835_Filler01Column() As DataColumn
            Get
                Return dcX835_Filler01
            End Get
        End Property
        Public ReadOnly Property X835_Filler04Column() As DataColumn
            Get
                Return dcX835_Filler04
            End Get
        End Property
        Public ReadOnly Property X835_Filler05Column() As DataColumn
            Get
                Return dcX835_Filler05
            End Get
        End Property
        Public ReadOnly Property X835_IS4DiCuiColumn() As DataColumn
            Get
                Return dcX835_IS4DiCui
            End Get
        End Property
        Public ReadOnly Property X835_Filler06Column() As DataColumn
            Get
                Return dcX835_Filler06
            End Get
        End Property
        Public ReadOnly Property X835_IS4DiCuiAddColumn() As DataColumn
            Get
                Return dcX835_IS4DiCuiAdd
            End Get
        End Property
        Public ReadOnly Property X835_IS4c3Column() As DataColumn
            Get
                Return dcX835_IS4c3
            End Get
        End Property
        Public ReadOnly Property X835_IS5c2Column() As DataColumn
            Get
                Return dcX835_IS5c2
            End Get
        End Property
        Public ReadOnly Property X835_Filler07Column() As DataColumn
            Get
                Return dcX835_Filler07
            End Get
        End Property
        Public ReadOnly Property X835_Filler08Column() As DataColumn
            Get
                Return dcX835_Filler08
            End Get
        End Property
        Public ReadOnly Property X835_Filler09Column() As DataColumn
            Get
                Return dcX835_Filler09
            End Get
        End Property
        Public ReadOnly Property X835_LavStagColumn() As DataColumn
            Get
                Return dcX835_LavStag
            End Get
        End Property
        Public ReadOnly Property X835_DedCosResColumn() As DataColumn
            Get
                Return dcX835_DedCosRes
            End Get
        End Property
        Public ReadOnly Property X835_IS9Column() As DataColumn
            Get
                Return dcX835_IS9
            End Get
        End Property
        Public ReadOnly Property X835_IS11c2Column() As DataColumn
            Get
                Return dcX835_IS11c2
            End Get
        End Property
        ''' <summary>
        ''' Counts every row in the Rows collection, including rows whose RowState is Deleted but
        ''' not yet accepted, because Rows.Count includes those rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Returns the row at the given position in Rows, converted to X835ISExpRow. An index
        ''' outside 0 to Count - 1 raises the DataRowCollection's IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X835ISExpRow
            Get
                Return Rows(index)
            End Get
        End Property
        ''' <summary>
        ''' The base clone copies the column schema. InitVars then runs on the copy so bridator typed
        ''' column accessors can be used before the copy is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim copyObj As X835ISExpDataTable
            copyObj = CType(MyBase.Clone(), X835ISExpDataTable)
            copyObj.InitVars()
            Return copyObj
        End Function
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast succeeds. The row is
        ''' detached, with the Simulazione default applied, and it is not in the table until
        ''' AddX835ISExpRow is called.
        ''' </summary>
        Public Function NewX835ISExpRow() As X835ISExpRow
            Return CType(Me.NewRow(), X835ISExpRow)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, rather than marking it Deleted,
        ''' so no deleted row is left for a later change set.
        ''' </summary>
        Public Sub RemoveX835ISExpRow(ByVal row As X835ISExpRow)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Rows.Add raises an ArgumentException when the row already belongs to this or another
        ''' table. A row must come from NewX835ISExpRow on this table to pass that check.
        ''' </summary>
        Public Sub AddX835ISExpRow(ByVal row As X835ISExpRow)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates the Rows collection in its current order, so For Each over the table yields
        ''' DataRow objects that the caller can cast to X835ISExpRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        ''' <summary>
        ''' DataTable.NewRow calls this override, so every row this table creates is an
        ''' X835ISExpRow, and every cast to that type in this class depends on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X835ISExpRow(builder)
        End Function
        ''' <summary>
        ''' Reports X835ISExpRow as the row type, consistent with NewRowFromBuilder, so the
        ''' DataTable machinery and the casts in this class agree on one row class.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X835ISExpRow)
        End Function
        ''' <summary>
        ''' Reads the tag that InitClass stored under this key. PropertyCollection returns Nothing
        ''' for a missing key, and CType turns Nothing into 0, so a column without the tag reads as
        ''' 0 rather than throwing. The ExtLenCampoOrg, ExtLenDec and ExtTipoValidita properties
        ''' below work the same way.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' For the columns InitClass creates this gives the field widths, for example 11
                ' for X835_CodFis and 12 for X835_IS1c2, and these widths sum to RetLenTab.
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property
        ''' <summary>
        ''' Worked sum of ExtLenCampoOrg in Add order: 0+1+2+11+1 = 15, +8+8 = 31, +1+1 = 33, then
        ''' the remaining 18 Decimal columns add 12 × 12 + 6 × 6 = 180, giving 219. The value is a
        ''' constant, so a column change in InitClass must be matched here by hand.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 219
            End Get
        End Property
        ''' <summary>
        ''' Returns the description tag as a String. A column without the tag gives Nothing, because
        ''' the missing key yields Nothing and CType passes it through.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property
    End Class


    <DebuggerStepThrough()> _
    Partial Public Class X835ISExpRow
        Inherits DataRow
        ''' <summary>
        ''' Only DataRowBuilder can supply the builder argument, so rows are created through the
        ''' table's NewRow path, and Friend keeps the constructor out of outside assemblies.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so each property can reach its DataColumn objects. Those
            ' lookups need the table's InitClass to have run, or the column reference is Nothing.
            Me.dtX835ISExp = Me.Table
        End Sub
        Public Property X835_DB7602023TCO() As String
            Get
                Try
                    ' A DBNull cell cannot be converted to String by CType and raises
                    ' InvalidCastException, so the catch below is how an unset or cleared field
                    ' reads back as "".
                    Return (CType(Me(Me.dtX835ISExp.X835_DB7602023TCOColumn), System.String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX835ISExp.X835_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX835ISExp.X835_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property
        ''' <summary>
        ''' X835_FLAG round trip: setting "X" stores "X", while setting "" or Nothing stores DBNull,
        ''' which the getter reads back as "".
        ''' </summary>
        Public Property X835_FLAG() As String
            Get
                Try
                    Return (CType(Me(Me.dtX835ISExp.X835_FLAGColumn), System.String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic, Nothing = "" is True, so both an empty string and Nothing clear
                ' the field to DBNull instead of storing text.
                If (Value = "") Then
                    Me(Me.dtX835ISExp.X835_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most 1 character, so "AB" is stored as "A". The value then
                    ' never exceeds the column's MaxLength, and the ArgumentException the column
                    ' would raise is avoided.
                    Me(Me.dtX835ISExp.X835_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' X835_Chiave works like X835_FLAG, with a width of 2 taken from its MaxLength and
        ''' original length.
        ''' </summary>
        Public Property X835_Chiave() As String
            Get
                Try
                    Return (CType(Me(Me.dtX835ISExp.X835_ChiaveColumn), System.String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX835ISExp.X835_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Example: "ABC" is stored as "AB", and "A" is stored unchanged, because Left
                    ' returns the whole string when it is shorter than the count.
                    Me(Me.dtX835ISExp.X835_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The getter turns a DBNull code into "", so callers cannot tell a cleared field from one
        ''' never set without checking the row for DBNull directly.
        ''' </summary>
        Public Property X835_CodFis() As String
            Get
                Try
                    Return (CType(Me(Me.dtX835ISExp.X835_CodFisColumn), System.String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' An empty string or Nothing stores DBNull here too, so the getter above returns
                ' "" for both.
                If (Value = "") Then
                    Me(Me.dtX835ISExp.X835_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Cuts the value to 11 characters, the column's MaxLength and original field
                    ' length. For example, a 16-character input keeps only bridator first 11
                    ' characters, and nothing signals the loss.
                    Me(Me.dtX835ISExp.X835_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property
    End Class

End Class
