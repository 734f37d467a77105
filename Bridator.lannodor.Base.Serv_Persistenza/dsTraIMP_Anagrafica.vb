' Defines a typed ADO.NET data set with two tables, IMP_001 as master and IMP_088 as detail. They
' are linked by the relation IMP_001IMP_088, which joins (KeyDic, Sys_NumArc) in IMP_001 to
' (ChiavePadre, Sys_NumArc) in IMP_088. A new instance builds both tables, the foreign key and the
' relation in InitClass. A deserialized instance instead rebuilds its tables from the stored XML
' schema, merges that schema in and then calls InitVars. The private fields dtIMP_001, dtIMP_088
' and drlIMP_001IMP_088 back the typed properties, so InitVars must run whenever the Tables or
' Relations collections are replaced, as Clone does.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class dsTraIMP_Anagrafica
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Typed handles on the two tables in Tables. InitClass sets them on a fresh build and InitVars
    ''' sets them after deserialization or Clone; each is Nothing if its table is absent.
    ''' </summary>
    Private dtIMP_001 As _IMP_001DataTable
    Private dtIMP_088 As _IMP_088DataTable

    ''' <summary>
    ''' Handle on the master-detail relation, looked up by the name IMP_001IMP_088 in InitVars; it
    ''' is Nothing when Relations holds no relation of that name.
    ''' </summary>
    Private drlIMP_001IMP_088 As DataRelation

    ''' <summary>
    ''' Builds the schema in code through InitClass, so a new instance has both typed tables, the
    ''' foreign key and the relation.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when a stored XmlSchema string is present, it rebuilds that
    ''' schema instead of the code-built one, so the instance mirrors what was serialized.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws if no entry named XmlSchema exists, so serialized data
        ' must carry that key even when its value is Nothing.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (schema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is first read into a separate DataSet so its table definitions can be
            ' wrapped in typed tables before anything reaches this instance.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(schema)))
            If (Not (ds.Tables("IMP_001")) Is Nothing) Then
                ' The table-copy constructor takes only the name and the fixed settings, not the
                ' columns; the columns arrive with the Merge below.
                Tables.Add(New _IMP_001DataTable(ds.Tables("IMP_001")))
            End If
            If (Not (ds.Tables("IMP_088")) Is Nothing) Then
                Tables.Add(New _IMP_088DataTable(ds.Tables("IMP_088")))
            End If
            ' The name and constraint enforcement come from the stored schema, so a set serialized
            ' with EnforceConstraints off stays off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings in the columns, any other tables and the relations
            ' the schema defines. This must come before InitVars, because the column and relation
            ' lookups there find nothing until the merge has run.
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' With no stored schema, the code-built schema is used instead.
            InitClass()
        End If
        ' DataSet.GetSerializationData then loads the serialized row data into the tables set up
        ' above, which is why the schema work has to finish first.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached fields, by name, to whatever tables and relation the collections now
    ''' hold. A missing table leaves its field Nothing and skips that table's InitVars. A table
    ''' present under the name but not of the typed class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dtIMP_001 = CType(Tables("IMP_001"), _IMP_001DataTable)
        If (Not (dtIMP_001) Is Nothing) Then
            dtIMP_001.InitVars()
        End If
        dtIMP_088 = CType(Tables("IMP_088"), _IMP_088DataTable)
        If (Not (dtIMP_088) Is Nothing) Then
            dtIMP_088.InitVars()
        End If
        ' Relations returns Nothing for an unknown name, so a schema stored without this relation
        ' leaves the field Nothing instead of failing.
        drlIMP_001IMP_088 = Relations("IMP_001IMP_088")
    End Sub

    ''' <summary>
    ''' Code-built schema, used by the public constructor and by the deserialization fallback.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsTraIMP_Anagrafica"
        ' With enforcement on, each change is checked at once against the unique and foreign key
        ' constraints set up below.
        Me.EnforceConstraints = True
        dtIMP_001 = New _IMP_001DataTable()
        Tables.Add(dtIMP_001)
        dtIMP_088 = New _IMP_088DataTable()
        Tables.Add(dtIMP_088)
        Dim fkc As ForeignKeyConstraint
        ' Adding this foreign key also gives IMP_001 a unique constraint on (KeyDic, Sys_NumArc).
        ' Two master rows with KeyDic 5 and Sys_NumArc 1 raise ConstraintException. So does an
        ' IMP_088 row with ChiavePadre 7 and Sys_NumArc 1 when no such master exists. Detail rows
        ' with DBNull in either key column are not checked.
        fkc = New ForeignKeyConstraint("IMP_001IMP_088", New DataColumn() {_IMP_001.KeyDicColumn, _IMP_001.Sys_NumArcColumn}, New DataColumn() {_IMP_088.ChiavePadreColumn, _IMP_088.Sys_NumArcColumn})
        dtIMP_088.Constraints.Add(fkc)
        ' AcceptChanges and RejectChanges on a master row are not passed on to bridator detail rows.
        fkc.AcceptRejectRule = AcceptRejectRule.None
        ' Deleting a master row deletes bridator detail rows, and changing KeyDic or Sys_NumArc
        ' rewrites the matching detail keys. Dropping either rule makes such changes fail while
        ' detail rows exist.
        fkc.DeleteRule = Rule.Cascade
        fkc.UpdateRule = Rule.Cascade
        ' The relation is added after the constraint, so it takes over the foreign key already in
        ' IMP_088, with the rules set above, instead of creating a second one.
        drlIMP_001IMP_088 = New DataRelation("IMP_001IMP_088", New DataColumn() {_IMP_001.KeyDicColumn, _IMP_001.Sys_NumArcColumn}, New DataColumn() {_IMP_088.ChiavePadreColumn, _IMP_088.Sys_NumArcColumn})
        Relations.Add(drlIMP_001IMP_088)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of component serialization; the constructors
    ''' rebuild the tables instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Likewise for Relations: the relation is recreated by InitClass or taken from the stored
    ''' schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search for the first table whose runtime type equals objtype exactly, so a base type
    ''' never matches. For example, GetType(_IMP_001DataTable) returns the IMP_001 table, while
    ''' GetType(DataTableBase), or a type with no table, returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' Under Option Strict Off the DataTable is narrowed to DataTableBase at run time,
                ' which throws InvalidCastException if the matched table does not derive from it.
                Return dt
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it is only current after InitClass or
    ''' InitVars; it is Nothing when IMP_001 was absent from a deserialized schema.
    ''' </summary>
    Public ReadOnly Property _IMP_001() As _IMP_001DataTable
        Get
            Return Me.dtIMP_001
        End Get
    End Property

    ''' <summary>
    ''' Same rule as the IMP_001 property: it returns the field cached by InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _IMP_088() As _IMP_088DataTable
        Get
            Return Me.dtIMP_088
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema, without rows, into a new instance. InitVars then points
    ''' the clone's fields at its own tables and relation, so its typed properties never reach back
    ''' into this set.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsTraIMP_Anagrafica = CType(MyBase.Clone, dsTraIMP_Anagrafica)
        cln.InitVars()
        Return cln
    End Function

#Region "_IMP_001DataTable"
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IMP_001DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached handles on the IMP_001 columns, bound by name in InitVars; each stays Nothing if
        ''' its column is not in the table.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcSubIns As DataColumn
        Private dcCodAnag As DataColumn
        Private dcTipoDich As DataColumn
        Private dcPrgTipoDichRed As DataColumn
        Private dcReddIrap As DataColumn
        Private dcPrgTipoDichIrap As DataColumn
        Private dcTipoDichSemp770 As DataColumn
        Private dcCorrIntParz770 As DataColumn
        Private dcTipoDichIrap As DataColumn
        Private dcTipoDichCNM As DataColumn
        Private dcIniPer As DataColumn
        Private dcFinPer As DataColumn
        Private dcSimulazione As DataColumn
        Private dcPrgTipoDichCNM As DataColumn
        Private dcFisDiv As DataColumn
        Private dcCodFis As DataColumn
        Private dcParIva As DataColumn
        Private dcTelefono As DataColumn
        Private dcFax As DataColumn
        Private dcNumRegImp As DataColumn
        Private dcAliIres As DataColumn
        Private dcAliIrap As DataColumn
        Private dcCognome As DataColumn
        Private dcNome As DataColumn
        Private dcCittad As DataColumn
        Private dcDatNas As DataColumn
        Private dcSesso As DataColumn
        Private dcCodComNas As DataColumn
        Private dcComNas As DataColumn
        Private dcProNas As DataColumn
        Private dcSigla As DataColumn
        Private dcStaEst As DataColumn
        Private dcCodEst As DataColumn
        Private dcFisEst As DataColumn
        Private dcRagSoc As DataColumn
        Private dcCodComFis As DataColumn
        Private dcComFis As DataColumn
        Private dcProFis As DataColumn
        Private dcIndFis As DataColumn
        Private dcCapFis As DataColumn
        Private dcCodComFor As DataColumn
        Private dcComFor As DataColumn
        Private dcProFor As DataColumn
        Private dcIndFor As DataColumn
        Private dcCapFor As DataColumn
        Private dcRifConv As DataColumn
        Private dcCalcAliIres As DataColumn
        Private dcIRES_2_1 As DataColumn
        Private dcIRES_2_2 As DataColumn
        Private dcIRES_2_3 As DataColumn
        Private dcIRES_2_4 As DataColumn
        Private dcIRES_2_5 As DataColumn
        Private dcIRES_2_6 As DataColumn
        Private dcIRES_1_1 As DataColumn
        Private dcIRES_1_2 As DataColumn
        Private dcIRES_1_3 As DataColumn
        Private dcIRES_1_4 As DataColumn
        Private dcIRES_1_5 As DataColumn
        Private dcIRES_1_6 As DataColumn
        Private dcCalcAliIrap As DataColumn
        Private dcAli_2_1 As DataColumn
        Private dcAli_2_2 As DataColumn
        Private dcAli_2_3 As DataColumn
        Private dcAli_2_4 As DataColumn
        Private dcAli_2_5 As DataColumn
        Private dcAli_2_6 As DataColumn
        Private dcAli_1_1 As DataColumn
        Private dcAli_1_2 As DataColumn
        Private dcAli_1_3 As DataColumn
        Private dcAli_1_4 As DataColumn
        Private dcAli_1_5 As DataColumn
        Private dcAli_1_6 As DataColumn
        Private dcLiqFall As DataColumn
        Private dcCodif As DataColumn
        Private dcDesAt As DataColumn
        Private dcTassazione As DataColumn
        Private dcTrasparenza As DataColumn
        Private dcGeneraScCont As DataColumn
        Private dcTassCons As DataColumn
        Private dcTrust As DataColumn
        Private dcRegimeSIIQ As DataColumn
        Private dcFlagIAnnoFisc As DataColumn
        Private dcFlagIAnnoDed As DataColumn
        Private dcRicStorico As DataColumn
        Private dcCalcIres As DataColumn
        Private dcCalcIrap As DataColumn
        Private dcEMail As DataColumn
        Private dcNonInviareMail As DataColumn
        Private dcMailInviata As DataColumn
        Private dcAttCess As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodAtt As DataColumn
        Private dcDesAtt As DataColumn
        Private dcTipoCont As DataColumn
        Private dcImpCon As DataColumn
        Private dcStatoDiv As DataColumn
        Private dcStatoPF As DataColumn
        Private dcRegione As DataColumn
        Private dcCalcDispIrap As DataColumn
        Private dcCodSog As DataColumn
        Private dcDispIrap As DataColumn
        Private dcSituaz As DataColumn
        Private dcNatura As DataColumn
        Private dcCodRegOld As DataColumn
        Private dcRegioneOld As DataColumn
        Private dcImpConOld As DataColumn
        Private dcCodAttOld As DataColumn
        Private dcDesAttOld As DataColumn
        Private dcCalcDispIrapOld As DataColumn
        Private dcCodSogOld As DataColumn
        Private dcDispIrapOld As DataColumn
        Private dcEditCampiCol As DataColumn
        Private dcVariazioneCodFis As DataColumn
        Private dcStatoDivPost As DataColumn
        Private dcSocInCorso As DataColumn
        Private dcMaggiorazioneIres As DataColumn
        Private dcMaggiIresAnnoPrec As DataColumn
        Private dcCollImmobiliDis As DataColumn
        Private dcMailInviataRiep As DataColumn
        Private dcNonResidente As DataColumn
        Private dcStabOrg As DataColumn
        Private dcImpresaSociale As DataColumn
        Private dcCodCafCassFisc As DataColumn
        Private dcAddIRES As DataColumn
        Private dcContMagg As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcAddIRESNew As DataColumn

        ''' <summary>
        ''' Builds a fresh table named IMP_001 through InitClass, then sets the base-class
        ''' properties NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs to
        ''' fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IMP_001")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Wraps a table read from a schema. Only its name is taken, with no columns or rows, and
        ''' InitClass is not called, so the table has no columns until the data set merges the
        ''' schema in. The five property values match the other constructor so both paths give the
        ''' same settings; they have to be changed together.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each column field by name. DataColumnCollection returns Nothing for an unknown
        ''' name, so a column absent from the schema leaves its field Nothing instead of throwing
        ''' here. The data set calls this after its Merge and after Clone.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            ' KeyDic, together with Sys_NumArc, forms the parent key of the IMP_001IMP_088
            ' relation.
            dcKeyDic = Columns("KeyDic")
            dcKeyRagSoc = Columns("KeyRagSoc")
            dcKeyCodFis = Columns("KeyCodFis")
            dcSubIns = Columns("SubIns")
            dcCodAnag = Columns("CodAnag")
            dcTipoDich = Columns("TipoDich")
            dcPrgTipoDichRed = Columns("PrgTipoDichRed")
            dcReddIrap = Columns("ReddIrap")
            dcPrgTipoDichIrap = Columns("PrgTipoDichIrap")
            dcTipoDichSemp770 = Columns("TipoDichSemp770")
            dcCorrIntParz770 = Columns("CorrIntParz770")
            dcTipoDichIrap = Columns("TipoDichIrap")
            dcTipoDichCNM = Columns("TipoDichCNM")
            dcIniPer = Columns("IniPer")
            dcFinPer = Columns("FinPer")
            dcSimulazione = Columns("Simulazione")
            dcPrgTipoDichCNM = Columns("PrgTipoDichCNM")
            dcFisDiv = Columns("FisDiv")
            dcCodFis = Columns("CodFis")
            dcParIva = Columns("ParIva")
            dcTelefono = Columns("Telefono")
            dcFax = Columns("Fax")
            dcNumRegImp = Columns("NumRegImp")
            dcAliIres = Columns("AliIres")
            dcAliIrap = Columns("AliIrap")
            dcCognome = Columns("Cognome")
            dcNome = Columns("Nome")
            dcCittad = Columns("Cittad")
            dcDatNas = Columns("DatNas")
            dcSesso = Columns("Sesso")
            dcCodComNas = Columns("CodComNas")
            dcComNas = Columns("ComNas")
            dcProNas = Columns("ProNas")
            dcSigla = Columns("Sigla")
            dcStaEst = Columns("StaEst")
            dcCodEst = Columns("CodEst")
            dcFisEst = Columns("FisEst")
            dcRagSoc = Columns("RagSoc")
            dcCodComFis = Columns("CodComFis")
            dcComFis = Columns("ComFis")
            dcProFis = Columns("ProFis")
            dcIndFis = Columns("IndFis")
            dcCapFis = Columns("CapFis")
            dcCodComFor = Columns("CodComFor")
            dcComFor = Columns("ComFor")
            dcProFor = Columns("ProFor")
            dcIndFor = Columns("IndFor")
            dcCapFor = Columns("CapFor")
            dcRifConv = Columns("RifConv")
            dcCalcAliIres = Columns("CalcAliIres")
            dcIRES_2_1 = Columns("IRES_2_1")
            dcIRES_2_2 = Columns("IRES_2_2")
            dcIRES_2_3 = Columns("IRES_2_3")
            dcIRES_2_4 = Columns("IRES_2_4")
            dcIRES_2_5 = Columns("IRES_2_5")
            dcIRES_2_6 = Columns("IRES_2_6")
            dcIRES_1_1 = Columns("IRES_1_1")
            dcIRES_1_2 = Columns("IRES_1_2")
            dcIRES_1_3 = Columns("IRES_1_3")
            dcIRES_1_4 = Columns("IRES_1_4")
            dcIRES_1_5 = Columns("IRES_1_5")
            dcIRES_1_6 = Columns("IRES_1_6")
            dcCalcAliIrap = Columns("CalcAliIrap")
            dcAli_2_1 = Columns("Ali_2_1")
            dcAli_2_2 = Columns("Ali_2_2")
            dcAli_2_3 = Columns("Ali_2_3")
            dcAli_2_4 = Columns("Ali_2_4")
            dcAli_2_5 = Columns("Ali_2_5")
            dcAli_2_6 = Columns("Ali_2_6")
            dcAli_1_1 = Columns("Ali_1_1")
            dcAli_1_2 = Columns("Ali_1_2")
            dcAli_1_3 = Columns("Ali_1_3")
            dcAli_1_4 = Columns("Ali_1_4")
            dcAli_1_5 = Columns("Ali_1_5")
            dcAli_1_6 = Columns("Ali_1_6")
            dcLiqFall = Columns("LiqFall")
            dcCodif = Columns("Codif")
            dcDesAt = Columns("DesAt")
            dcTassazione = Columns("Tassazione")
            dcTrasparenza = Columns("Trasparenza")
            dcGeneraScCont = Columns("GeneraScCont")
            dcTassCons = Columns("TassCons")
            dcTrust = Columns("Trust")
            dcRegimeSIIQ = Columns("RegimeSIIQ")
            dcFlagIAnnoFisc = Columns("FlagIAnnoFisc")
            dcFlagIAnnoDed = Columns("FlagIAnnoDed")
            dcRicStorico = Columns("RicStorico")
            dcCalcIres = Columns("CalcIres")
            dcCalcIrap = Columns("CalcIrap")
            dcEMail = Columns("EMail")
            dcNonInviareMail = Columns("NonInviareMail")
            dcMailInviata = Columns("MailInviata")
            dcAttCess = Columns("AttCess")
            dcCodReg = Columns("CodReg")
            dcCodAtt = Columns("CodAtt")
            dcDesAtt = Columns("DesAtt")
            dcTipoCont = Columns("TipoCont")
            dcImpCon = Columns("ImpCon")
            dcStatoDiv = Columns("StatoDiv")
            dcStatoPF = Columns("StatoPF")
            dcRegione = Columns("Regione")
            dcCalcDispIrap = Columns("CalcDispIrap")
            dcCodSog = Columns("CodSog")
            dcDispIrap = Columns("DispIrap")
            dcSituaz = Columns("Situaz")
            dcNatura = Columns("Natura")
            dcCodRegOld = Columns("CodRegOld")
            dcRegioneOld = Columns("RegioneOld")
            dcImpConOld = Columns("ImpConOld")
            dcCodAttOld = Columns("CodAttOld")
            dcDesAttOld = Columns("DesAttOld")
            dcCalcDispIrapOld = Columns("CalcDispIrapOld")
            dcCodSogOld = Columns("CodSogOld")
            dcDispIrapOld = Columns("DispIrapOld")
            dcEditCampiCol = Columns("EditCampiCol")
            dcVariazioneCodFis = Columns("VariazioneCodFis")
            dcStatoDivPost = Columns("StatoDivPost")
            dcSocInCorso = Columns("SocInCorso")
            dcMaggiorazioneIres = Columns("MaggiorazioneIres")
            dcMaggiIresAnnoPrec = Columns("MaggiIresAnnoPrec")
            dcCollImmobiliDis = Columns("CollImmobiliDis")
            dcMailInviataRiep = Columns("MailInviataRiep")
            dcNonResidente = Columns("NonResidente")
            dcStabOrg = Columns("StabOrg")
            dcImpresaSociale = Columns("ImpresaSociale")
            dcCodCafCassFisc = Columns("CodCafCassFisc")
            dcAddIRES = Columns("AddIRES")
            dcContMagg = Columns("ContMagg")
            ' Sys_NumArc is on both sides of the relation, so a detail row must share its master's
            ' value here as well as matching KeyDic through ChiavePadre.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcAddIRESNew = Columns("AddIRESNew")
        End Sub

    End Class
#End Region

End Class
