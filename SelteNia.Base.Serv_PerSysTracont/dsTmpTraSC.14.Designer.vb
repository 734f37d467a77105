Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraSC
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class X803IQSocDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX803_DB7602023TCO As Global.System.Data.DataColumn
        
        Private dcX803_FLAG As Global.System.Data.DataColumn
        
        Private dcX803_Chiave As Global.System.Data.DataColumn
        
        Private dcX803_CodFis As Global.System.Data.DataColumn
        
        Private dcX803_SubIns As Global.System.Data.DataColumn
        
        Private dcX803_IniPer As Global.System.Data.DataColumn
        
        Private dcX803_FinPer As Global.System.Data.DataColumn
        
        Private dcX803_Simulazione As Global.System.Data.DataColumn
        
        Private dcX803_TipoDich As Global.System.Data.DataColumn
        
        Private dcX803_RicvprestIRAP As Global.System.Data.DataColumn
        
        Private dcX803_VarRimLavIRAP As Global.System.Data.DataColumn
        
        Private dcX803_VarCorsoLavIRAP As Global.System.Data.DataColumn
        
        Private dcX803_IncrImmLavintIRAP As Global.System.Data.DataColumn
        
        Private dcX803_AltriRicProvIRAP As Global.System.Data.DataColumn
        
        Private dcX803_CostMatPrimeIndIRAP As Global.System.Data.DataColumn
        
        Private dcX803_CostiServiziIndIRAP As Global.System.Data.DataColumn
        
        Private dcX803_CosBeniTerziIndIRAP As Global.System.Data.DataColumn
        
        Private dcX803_AmmImmImmIndIRAP As Global.System.Data.DataColumn
        
        Private dcX803_AmmImmMatIndIRAP As Global.System.Data.DataColumn
        
        Private dcX803_VarMatPriIndIRAP As Global.System.Data.DataColumn
        
        Private dcX803_OneriDivGestIRAP As Global.System.Data.DataColumn
        
        Private Sub InitClass()
            Me.dcX803_DB7602023TCO = New Global.System.Data.DataColumn("X803_DB7602023TCO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_DB7602023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX803_DB7602023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX803_DB7602023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_DB7602023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_DB7602023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO IC SOCIETA' (Contabilita')")
            Me.Columns.Add(Me.dcX803_DB7602023TCO)
            Me.dcX803_FLAG = New Global.System.Data.DataColumn("X803_FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_FLAG.MaxLength = 1
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(Me.dcX803_FLAG)
            Me.dcX803_Chiave = New Global.System.Data.DataColumn("X803_Chiave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_Chiave.MaxLength = 2
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(Me.dcX803_Chiave)
            Me.dcX803_CodFis = New Global.System.Data.DataColumn("X803_CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_CodFis.MaxLength = 11
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 11)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(Me.dcX803_CodFis)
            Me.dcX803_SubIns = New Global.System.Data.DataColumn("X803_SubIns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_SubIns.MaxLength = 1
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(Me.dcX803_SubIns)
            Me.dcX803_IniPer = New Global.System.Data.DataColumn("X803_IniPer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_IniPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_IniPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX803_IniPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_IniPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_IniPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX803_IniPer)
            Me.dcX803_FinPer = New Global.System.Data.DataColumn("X803_FinPer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_FinPer.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_FinPer.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            Me.dcX803_FinPer.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_FinPer.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_FinPer.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(Me.dcX803_FinPer)
            Me.dcX803_Simulazione = New Global.System.Data.DataColumn("X803_Simulazione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_Simulazione.DefaultValue = false
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX803_Simulazione)
            Me.dcX803_TipoDich = New Global.System.Data.DataColumn("X803_TipoDich", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_TipoDich.MaxLength = 1
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX803_TipoDich)
            Me.dcX803_RicvprestIRAP = New Global.System.Data.DataColumn("X803_RicvprestIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_RicvprestIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_RicvprestIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_RicvprestIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_RicvprestIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_RicvprestIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC1  Ricavi vendite e prestazioni")
            Me.Columns.Add(Me.dcX803_RicvprestIRAP)
            Me.dcX803_VarRimLavIRAP = New Global.System.Data.DataColumn("X803_VarRimLavIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_VarRimLavIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_VarRimLavIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_VarRimLavIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_VarRimLavIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_VarRimLavIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC2  Variazioni delle rimanenze")
            Me.Columns.Add(Me.dcX803_VarRimLavIRAP)
            Me.dcX803_VarCorsoLavIRAP = New Global.System.Data.DataColumn("X803_VarCorsoLavIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_VarCorsoLavIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_VarCorsoLavIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_VarCorsoLavIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_VarCorsoLavIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_VarCorsoLavIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC3  Var. lavori in corso su ord.")
            Me.Columns.Add(Me.dcX803_VarCorsoLavIRAP)
            Me.dcX803_IncrImmLavintIRAP = New Global.System.Data.DataColumn("X803_IncrImmLavintIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_IncrImmLavintIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_IncrImmLavintIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_IncrImmLavintIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_IncrImmLavintIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_IncrImmLavintIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC4  Incr. immob. per lavori interni")
            Me.Columns.Add(Me.dcX803_IncrImmLavintIRAP)
            Me.dcX803_AltriRicProvIRAP = New Global.System.Data.DataColumn("X803_AltriRicProvIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_AltriRicProvIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_AltriRicProvIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_AltriRicProvIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_AltriRicProvIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_AltriRicProvIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC5  Altri ricavi e proventi")
            Me.Columns.Add(Me.dcX803_AltriRicProvIRAP)
            Me.dcX803_CostMatPrimeIndIRAP = New Global.System.Data.DataColumn("X803_CostMatPrimeIndIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_CostMatPrimeIndIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_CostMatPrimeIndIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_CostMatPrimeIndIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CostMatPrimeIndIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CostMatPrimeIndIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC7  Costi materie prime e merci")
            Me.Columns.Add(Me.dcX803_CostMatPrimeIndIRAP)
            Me.dcX803_CostiServiziIndIRAP = New Global.System.Data.DataColumn("X803_CostiServiziIndIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_CostiServiziIndIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_CostiServiziIndIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_CostiServiziIndIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CostiServiziIndIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CostiServiziIndIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC8  Costi per servizi")
            Me.Columns.Add(Me.dcX803_CostiServiziIndIRAP)
            Me.dcX803_CosBeniTerziIndIRAP = New Global.System.Data.DataColumn("X803_CosBeniTerziIndIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_CosBeniTerziIndIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_CosBeniTerziIndIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_CosBeniTerziIndIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CosBeniTerziIndIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CosBeniTerziIndIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC9  Costi godimento beni di terzi")
            Me.Columns.Add(Me.dcX803_CosBeniTerziIndIRAP)
            Me.dcX803_AmmImmImmIndIRAP = New Global.System.Data.DataColumn("X803_AmmImmImmIndIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_AmmImmImmIndIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_AmmImmImmIndIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_AmmImmImmIndIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_AmmImmImmIndIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_AmmImmImmIndIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC10 Ammortamenti immobil. immat.")
            Me.Columns.Add(Me.dcX803_AmmImmImmIndIRAP)
            Me.dcX803_AmmImmMatIndIRAP = New Global.System.Data.DataColumn("X803_AmmImmMatIndIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_AmmImmMatIndIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_AmmImmMatIndIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_AmmImmMatIndIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_AmmImmMatIndIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_AmmImmMatIndIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC11 Ammortamenti immobil. materiali")
            Me.Columns.Add(Me.dcX803_AmmImmMatIndIRAP)
            Me.dcX803_VarMatPriIndIRAP = New Global.System.Data.DataColumn("X803_VarMatPriIndIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_VarMatPriIndIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_VarMatPriIndIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_VarMatPriIndIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_VarMatPriIndIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_VarMatPriIndIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC12 Variazioni delle rimanenze")
            Me.Columns.Add(Me.dcX803_VarMatPriIndIRAP)
            Me.dcX803_OneriDivGestIRAP = New Global.System.Data.DataColumn("X803_OneriDivGestIRAP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.dcX803_OneriDivGestIRAP.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_OneriDivGestIRAP.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX803_OneriDivGestIRAP.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_OneriDivGestIRAP.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_OneriDivGestIRAP.ExtendedProperties.Add("ExtDescrizioneOrg", "IC13 Oneri diversi di gestione")
            Me.Columns.Add(Me.dcX803_OneriDivGestIRAP)
        End Sub
        
        Public ReadOnly Property X803_DB7602023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_DB7602023TCO
            End Get
        End Property
        
        Public ReadOnly Property X803_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X803_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X803_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X803_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X803_IniPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_IniPer
            End Get
        End Property
        
        Public ReadOnly Property X803_FinPerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_FinPer
            End Get
        End Property
        
        Public ReadOnly Property X803_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X803_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X803_RicvprestIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_RicvprestIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_VarRimLavIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_VarRimLavIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_VarCorsoLavIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_VarCorsoLavIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_IncrImmLavintIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_IncrImmLavintIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_AltriRicProvIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_AltriRicProvIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_CostMatPrimeIndIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_CostMatPrimeIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_CostiServiziIndIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_CostiServiziIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_CosBeniTerziIndIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_CosBeniTerziIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_AmmImmImmIndIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_AmmImmImmIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_AmmImmMatIndIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_AmmImmMatIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_VarMatPriIndIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_VarMatPriIndIRAP
            End Get
        End Property
        
        Public ReadOnly Property X803_OneriDivGestIRAPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX803_OneriDivGestIRAP
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As X803IQSocRow
            Get
                Return CType(Me.Rows(index),X803IQSocRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X803IQSocDataTable = CType(MyBase.Clone,X803IQSocDataTable)
            cln.InitVars()
            Return cln
        End Function
        
        Public Function NewX803IQSocRow() As X803IQSocRow
            Return CType(Me.NewRow,X803IQSocRow)
        End Function
        
        Public Sub RemoveX803IQSocRow(ByVal row As X803IQSocRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX803IQSocRow(ByVal row As X803IQSocRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X803IQSocRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X803IQSocRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As Global.System.Data.DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 177
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As Global.System.Data.DataColumn) As String
            Get
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X803IQSocRow
        Inherits Global.System.Data.DataRow
        
        Private dtX803IQSoc As X803IQSocDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX803IQSoc = CType(Me.Table,X803IQSocDataTable)
        End Sub
        
        Public Property X803_DB7602023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_DB7602023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803IQSoc.X803_DB7602023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_DB7602023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        
        Public Property X803_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803IQSoc.X803_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X803_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803IQSoc.X803_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X803_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803IQSoc.X803_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_CodFisColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        Public Property X803_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX803IQSoc.X803_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X803_IniPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_IniPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                    Me(Me.dtX803IQSoc.X803_IniPerColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_IniPerColumn) = value
                End If
            End Set
        End Property
        
        Public Property X803_FinPer() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX803IQSoc.X803_FinPerColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(CType(0,Long))
                End Try
            End Get
            Set
                If (value = New Date(CType(0,Long))) Then
                    Me(Me.dtX803IQSoc.X803_FinPerColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX803IQSoc.X803_FinPerColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
