' Defines a typed ADO.NET table and row pair inside the dsTmpTraSC data set. InitClass builds
' twenty-three columns in a fixed order and gives each one five ExtendedProperties keys describing
' the source layout; the Ext* properties read these back by key. The row type reaches its values
' through the table's column accessors: it turns DBNull into "" or DateTime(0) on read, and turns
' those empty values back into DBNull on write. Its string setters also cut values to the column's
' declared length. New rows come out of NewX830IRPubbRow as X830IRPubbRow instances and stay
' detached until AddX830IRPubbRow puts them in the table.
Imports System
Imports System.Collections.Generic
Imports System.Text
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraSC
    Inherits DataSetBase

    Partial Public Class X830IRPubbDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Adds the columns one by one, so the order of the Columns.Add calls fixes each column's
        ''' ordinal; moving a block changes the positions seen by any code that reads columns by
        ''' index.
        ''' </summary>
        Private Sub InitClass()
            ' This column has no MaxLength and bridator ExtLenCampoOrg is 0, so it adds nothing to
            ' the RetLenTab total. Bridator row setter stores no characters of a non-empty value.
            dcX830_DB7602023TCO = New DataColumn("X830_DB7602023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Each column gets the same five keys; the Ext* properties look them up by exact name,
            ' so a misspelled key here would make those lookups come back as 0 or Nothing.
            dcX830_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX830_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX830_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO IR ENTI PUBBLICI")
            MyBase.Columns.Add(dcX830_DB7602023TCO)
            dcX830_FLAG = New DataColumn("X830_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the DataColumn reject longer strings with an ArgumentException; the
            ' FLAG row setter cuts input with Left(Value, 1), so values set through it stay within
            ' this limit.
            dcX830_FLAG.MaxLength = 1
            dcX830_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX830_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX830_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            MyBase.Columns.Add(dcX830_FLAG)
            dcX830_Chiave = New DataColumn("X830_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The KEY column is limited to 2 characters, matching its ExtLenCampoOrg of 2 and the
            ' Left(Value, 2) in its row setter.
            dcX830_Chiave.MaxLength = 2
            dcX830_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX830_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX830_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(dcX830_Chiave)
            dcX830_CodFis = New DataColumn("X830_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The 11-character limit here is kept in step with Left(Value, 11) in the CodFis
            ' setter; changing one without the other lets the setter pass strings the column
            ' refuses.
            dcX830_CodFis.MaxLength = 11
            dcX830_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX830_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            dcX830_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            MyBase.Columns.Add(dcX830_CodFis)
            dcX830_SubIns = New DataColumn("X830_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX830_SubIns.MaxLength = 1
            dcX830_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX830_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX830_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            MyBase.Columns.Add(dcX830_SubIns)
            ' A DateTime column takes no MaxLength, but its ExtLenCampoOrg of 8 still counts
            ' toward the RetLenTab total.
            dcX830_IniPer = New DataColumn("X830_IniPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX830_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX830_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX830_IniPer)
            dcX830_FinPer = New DataColumn("X830_FinPer", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            dcX830_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX830_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            MyBase.Columns.Add(dcX830_FinPer)
            ' Typed as Boolean, while bridator metadata still records type 4 with length 1. The
            ' ExtendedProperties describe the source layout, not the .NET column type.
            dcX830_Simulazione = New DataColumn("X830_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' With this default a new row starts with False here, while every other column in this
            ' table starts as DBNull.
            dcX830_Simulazione.DefaultValue = False
            dcX830_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX830_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX830_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX830_Simulazione)
            dcX830_TipoDich = New DataColumn("X830_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX830_TipoDich.MaxLength = 1
            dcX830_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX830_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            MyBase.Columns.Add(dcX830_TipoDich)
            dcX830_TipoEnte = New DataColumn("X830_TipoEnte", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX830_TipoEnte.MaxLength = 1
            dcX830_TipoEnte.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_TipoEnte.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX830_TipoEnte.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_TipoEnte.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_TipoEnte.ExtendedProperties.Add("ExtDescrizioneOrg", "Tipo Ente (CHIAVE)")
            MyBase.Columns.Add(dcX830_TipoEnte)
            dcX830_CodFisFunz = New DataColumn("X830_CodFisFunz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFisFunz allows 16 characters, five more than CodFis, and also adds 16 to the
            ' RetLenTab total.
            dcX830_CodFisFunz.MaxLength = 16
            dcX830_CodFisFunz.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX830_CodFisFunz.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX830_CodFisFunz.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_CodFisFunz.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_CodFisFunz.ExtendedProperties.Add("ExtDescrizioneOrg", "Codice fisc. del funzionario delegato")
            MyBase.Columns.Add(dcX830_CodFisFunz)
            dcX830_CodReg = New DataColumn("X830_CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX830_CodReg.MaxLength = 2
            dcX830_CodReg.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_CodReg.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX830_CodReg.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_CodReg.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_CodReg.ExtendedProperties.Add("ExtDescrizioneOrg", "1)  Codice regione")
            MyBase.Columns.Add(dcX830_CodReg)
            dcX830_AgevTerr = New DataColumn("X830_AgevTerr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX830_AgevTerr.MaxLength = 6
            dcX830_AgevTerr.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX830_AgevTerr.ExtendedProperties.Add("ExtLenCampoOrg", 6)
            dcX830_AgevTerr.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_AgevTerr.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_AgevTerr.ExtendedProperties.Add("ExtDescrizioneOrg", "3)  Codice aliquota                 *")
            MyBase.Columns.Add(dcX830_AgevTerr)
            dcX830_Aliquota = New DataColumn("X830_Aliquota", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX830_Aliquota.MaxLength = 4
            dcX830_Aliquota.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_Aliquota.ExtendedProperties.Add("ExtLenCampoOrg", 4)
            dcX830_Aliquota.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_Aliquota.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_Aliquota.ExtendedProperties.Add("ExtDescrizioneOrg", "Aliquota                            *")
            MyBase.Columns.Add(dcX830_Aliquota)
            ' This and the next eight Decimal columns each record ExtLenCampoOrg 12, so together
            ' they account for 108 of the 170 returned by RetLenTab.
            dcX830_CredImposta = New DataColumn("X830_CredImposta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_CredImposta.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_CredImposta.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_CredImposta.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_CredImposta.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_CredImposta.ExtendedProperties.Add("ExtDescrizioneOrg", "5)  Credito d'imposta               *")
            MyBase.Columns.Add(dcX830_CredImposta)
            dcX830_Eccedenza = New DataColumn("X830_Eccedenza", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_Eccedenza.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_Eccedenza.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_Eccedenza.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_Eccedenza.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_Eccedenza.ExtendedProperties.Add("ExtDescrizioneOrg", "6)  Eccedenza prec. dichiarazione   *")
            MyBase.Columns.Add(dcX830_Eccedenza)
            dcX830_EcceDiCui = New DataColumn("X830_EcceDiCui", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_EcceDiCui.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_EcceDiCui.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_EcceDiCui.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_EcceDiCui.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_EcceDiCui.ExtendedProperties.Add("ExtDescrizioneOrg", "7)  Eccedenza (di cui compensata)   *")
            MyBase.Columns.Add(dcX830_EcceDiCui)
            dcX830_TotAccDovuti = New DataColumn("X830_TotAccDovuti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_TotAccDovuti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_TotAccDovuti.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_TotAccDovuti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_TotAccDovuti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_TotAccDovuti.ExtendedProperties.Add("ExtDescrizioneOrg", "8)  Totale acconti dovuti")
            MyBase.Columns.Add(dcX830_TotAccDovuti)
            dcX830_TotAcc = New DataColumn("X830_TotAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_TotAcc.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_TotAcc.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_TotAcc.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_TotAcc.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_TotAcc.ExtendedProperties.Add("ExtDescrizioneOrg", "9)  Totale acconti")
            MyBase.Columns.Add(dcX830_TotAcc)
            dcX830_TotAccDiCui = New DataColumn("X830_TotAccDiCui", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_TotAccDiCui.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_TotAccDiCui.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_TotAccDiCui.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_TotAccDiCui.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_TotAccDiCui.ExtendedProperties.Add("ExtDescrizioneOrg", "10) Totale acc. (di cui vers. Tesor.)")
            MyBase.Columns.Add(dcX830_TotAccDiCui)
            dcX830_VersF24 = New DataColumn("X830_VersF24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_VersF24.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_VersF24.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_VersF24.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_VersF24.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_VersF24.ExtendedProperties.Add("ExtDescrizioneOrg", "12) Versato in F24")
            MyBase.Columns.Add(dcX830_VersF24)
            dcX830_VersInTeso = New DataColumn("X830_VersInTeso", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_VersInTeso.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_VersInTeso.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_VersInTeso.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_VersInTeso.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_VersInTeso.ExtendedProperties.Add("ExtDescrizioneOrg", "13) Versato in Tesoreria")
            MyBase.Columns.Add(dcX830_VersInTeso)
            dcX830_EcceVerSaldo = New DataColumn("X830_EcceVerSaldo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX830_EcceVerSaldo.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX830_EcceVerSaldo.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX830_EcceVerSaldo.ExtendedProperties.Add("ExtLenDec", 2)
            dcX830_EcceVerSaldo.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX830_EcceVerSaldo.ExtendedProperties.Add("ExtDescrizioneOrg", "15) Eccedenza di versamento a saldo")
            MyBase.Columns.Add(dcX830_EcceVerSaldo)
        End Sub 'InitClass

        ''' <summary>
        ''' The row properties index through these accessors, so the DataColumn handed out here is
        ''' the same instance they use to read and write a row.
        ''' </summary>
        Public ReadOnly Property X830_DB7602023TCOColumn() As DataColumn
            Get
                Return dcX830_DB7602023TCO
            End Get
        End Property

        Public ReadOnly Property X830_FLAGColumn() As DataColumn
            Get
                Return dcX830_FLAG
            End Get
        End Property

        Public ReadOnly Property X830_ChiaveColumn() As DataColumn
            Get
                Return dcX830_Chiave
            End Get
        End Property

        Public ReadOnly Property X830_CodFisColumn() As DataColumn
            Get
                Return dcX830_CodFis
            End Get
        End Property

        Public ReadOnly Property X830_SubInsColumn() As DataColumn
            Get
                Return dcX830_SubIns
            End Get
        End Property

        Public ReadOnly Property X830_IniPerColumn() As DataColumn
            Get
                Return dcX830_IniPer
            End Get
        End Property

        Public ReadOnly Property X830_FinPerColumn() As DataColumn
            Get
                Return dcX830_FinPer
            End Get
        End Property

        Public ReadOnly Property X830_SimulazioneColumn() As DataColumn
            Get
                Return dcX830_Simulazione
            End Get
        End Property

        Public ReadOnly Property X830_TipoDichColumn() As DataColumn
            Get
                Return dcX830_TipoDich
            End Get
        End Property

        Public ReadOnly Property X830_TipoEnteColumn() As DataColumn
            Get
                Return dcX830_TipoEnte
            End Get
        End Property

        Public ReadOnly Property X830_CodFisFunzColumn() As DataColumn
            Get
                Return dcX830_CodFisFunz
            End Get
        End Property

        Public ReadOnly Property X830_CodRegColumn() As DataColumn
            Get
                Return dcX830_CodReg
            End Get
        End Property

        Public ReadOnly Property X830_AgevTerrColumn() As DataColumn
            Get
                Return dcX830_AgevTerr
            End Get
        End Property

        Public ReadOnly Property X830_AliquotaColumn() As DataColumn
            Get
                Return dcX830_Aliquota
            End Get
        End Property

        Public ReadOnly Property X830_CredImpostaColumn() As DataColumn
            Get
                Return dcX830_CredImposta
            End Get
        End Property

        Public ReadOnly Property X830_EccedenzaColumn() As DataColumn
            Get
                Return dcX830_Eccedenza
            End Get
        End Property

        Public ReadOnly Property X830_EcceDiCuiColumn() As DataColumn
            Get
                Return dcX830_EcceDiCui
            End Get
        End Property

        Public ReadOnly Property X830_TotAccDovutiColumn() As DataColumn
            Get
                Return dcX830_TotAccDovuti
            End Get
        End Property

        Public ReadOnly Property X830_TotAccColumn() As DataColumn
            Get
                Return dcX830_TotAcc
            End Get
        End Property

        Public ReadOnly Property X830_TotAccDiCuiColumn() As DataColumn
            Get
                Return dcX830_TotAccDiCui
            End Get
        End Property

        Public ReadOnly Property X830_VersF24Column() As DataColumn
            Get
                Return dcX830_VersF24
            End Get
        End Property

        Public ReadOnly Property X830_VersInTesoColumn() As DataColumn
            Get
                Return dcX830_VersInTeso
            End Get
        End Property

        Public ReadOnly Property X830_EcceVerSaldoColumn() As DataColumn
            Get
                Return dcX830_EcceVerSaldo
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at this position to the typed row; an index outside 0 to Count - 1 throws
        ''' from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X830IRPubbRow
            Get
                Return CType(Rows(index), X830IRPubbRow)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone produces a new table of this type that copies the schema but not the
        ''' rows. InitVars is run on the copy before it is returned, so the copy is used through
        ''' bridator own typed members.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As X830IRPubbDataTable = CType(MyBase.Clone, X830IRPubbDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the cast always succeeds; the row gets
        ''' column defaults, such as False for X830_Simulazione, and is not yet part of Rows.
        ''' </summary>
        Public Function NewX830IRPubbRow() As X830IRPubbRow
            Return CType(NewRow, X830IRPubbRow)
        End Function

        ''' <summary>
        ''' Takes the row out of Rows entirely rather than marking it Deleted, so no deletion is
        ''' left for a later update to see.
        ''' </summary>
        Public Sub RemoveX830IRPubbRow(ByVal row As X830IRPubbRow)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Attaches a row made by NewX830IRPubbRow; adding a row that already belongs to a table
        ''' throws an ArgumentException.
        ''' </summary>
        Public Sub AddX830IRPubbRow(ByVal row As X830IRPubbRow)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields X830IRPubbRow objects typed as
        ''' Object; changing Rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it makes a row, which is what makes every row of this
        ''' table an X830IRPubbRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X830IRPubbRow(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row type to use when it builds arrays of rows, for example in
        ''' Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X830IRPubbRow)
        End Function

        ''' <summary>
        ''' Works on any DataColumn passed in, not only this table's columns; a missing key reads as
        ''' Nothing and CType turns that into 0, and a Nothing column throws NullReferenceException.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties.Item("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Gives the recorded source length, for example 11 for X830_CodFisColumn and 12
                ' for each Decimal column.
                Return CType(dc.ExtendedProperties.Item("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' Every column in this table records 2 here, including the string and date
                ' columns.
                Return CType(dc.ExtendedProperties.Item("ExtLenDec"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' Every column in this table records 0 for this key.
                Return CType(dc.ExtendedProperties.Item("ExtTipoValidita"), Integer)
            End Get
        End Property

        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' A constant that equals the sum of the ExtLenCampoOrg values set in InitClass:
                ' 0+1+2+11+1+8+8+1+1+1+16+2+6+4 = 62 for the first fourteen columns, plus 9 x 12 =
                ' 108 for the Decimal columns, giving 170; adding, removing or resizing a column
                ' needs this number changed by hand.
                Return 170
            End Get
        End Property

        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' Returns the stored description text as is; for a column without the key the
                ' result is Nothing, not "".
                Return CType(dc.ExtendedProperties.Item("ExtDescrizioneOrg"), String)
            End Get
        End Property

    End Class 'X830IRPubbDataTable

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X830IRPubbRow
        Inherits DataRow

        ''' <summary>
        ''' Friend keeps construction inside the assembly, and in this code the builder call comes
        ''' from NewRowFromBuilder of X830IRPubbDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table once, so each property reaches its column without casting
            ' Table again; the cast holds because only X830IRPubbDataTable creates these rows.
            Me.dtX830IRPubb = CType(Me.Table, X830IRPubbDataTable)
        End Sub 'New

        Public Property X830_DB7602023TCO() As String
            Get
                Try
                    ' A DBNull cell cannot be cast to String and throws InvalidCastException,
                    ' which the Catch turns into "", so a null cell and an empty string read the
                    ' same.
                    Return CType(Me(Me.dtX830IRPubb.X830_DB7602023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic, Nothing compares equal to "", so both an empty string and
                ' Nothing store DBNull.
                If (Value = "") Then
                    Me(Me.dtX830IRPubb.X830_DB7602023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_DB7602023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X830_FLAG() As String
            Get
                Try
                    ' Same DBNull-to-"" rule as the getter above, here for the one-character
                    ' identifier column.
                    Return CType(Me(Me.dtX830IRPubb.X830_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX830IRPubb.X830_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Keeps only the first character, so "XY" is stored as "X".
                    Me(Me.dtX830IRPubb.X830_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X830_Chiave() As String
            Get
                Try
                    ' A DBNull KEY cell reads back as "".
                    Return CType(Me(Me.dtX830IRPubb.X830_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX830IRPubb.X830_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Keeps the first two characters, so "ABC" is stored as "AB" and the
                    ' 2-character MaxLength is never exceeded.
                    Me(Me.dtX830IRPubb.X830_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X830_CodFis() As String
            Get
                Try
                    ' A DBNull fiscal-code cell reads back as "".
                    Return CType(Me(Me.dtX830IRPubb.X830_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX830IRPubb.X830_CodFisColumn) = System.Convert.DBNull
                Else
                    ' A 16-character code passed here keeps only its first 11 characters; no error
                    ' is raised for the cut.
                    Me(Me.dtX830IRPubb.X830_CodFisColumn) = Left(Value, 11)
                End If
            End Set
        End Property

        Public Property X830_SubIns() As String
            Get
                Try
                    ' A DBNull cell reads back as "".
                    Return CType(Me(Me.dtX830IRPubb.X830_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If (Value = "") Then
                    Me(Me.dtX830IRPubb.X830_SubInsColumn) = System.Convert.DBNull
                Else
                    ' Keeps the first character only, so "12" is stored as "1".
                    Me(Me.dtX830IRPubb.X830_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' DateTime(0) is the zero-tick value, midnight 1 January of year 1, and acts as this
        ''' property's empty marker in both directions.
        ''' </summary>
        Public Property X830_IniPer() As DateTime
            Get
                Try
                    ' A DBNull cell cannot be cast to DateTime, so the Catch returns the zero-tick
                    ' marker instead of throwing.
                    Return CType(Me(Me.dtX830IRPubb.X830_IniPerColumn), DateTime)
                Catch e As InvalidCastException
                    Return New DateTime(0)
                End Try
            End Get
            Set(ByVal Value As DateTime)
                ' Writing the zero-tick value stores DBNull, so reading then writing an empty date
                ' keeps the cell null rather than saving year 1.
                If (Value = New DateTime(0)) Then
                    Me(Me.dtX830IRPubb.X830_IniPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_IniPerColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same zero-tick empty marker as X830_IniPer.
        ''' </summary>
        Public Property X830_FinPer() As DateTime
            Get
                Try
                    Return CType(Me(Me.dtX830IRPubb.X830_FinPerColumn), DateTime)
                Catch e As InvalidCastException
                    Return New DateTime(0)
                End Try
            End Get
            Set(ByVal Value As DateTime)
                ' As with X830_IniPer, the zero-tick value is stored as DBNull, and any other date
                ' is stored unchanged.
                If (Value = New DateTime(0)) Then
                    Me(Me.dtX830IRPubb.X830_FinPerColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX830IRPubb.X830_FinPerColumn) = Value
                End If
            End Set
        End Property

    End Class 'X830IRPubbRow

End Class 'dsTmpTraSC
