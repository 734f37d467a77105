' Defines a typed DataSet holding two tables, BIL_001 and BIL_004, where each BIL_004 row points
' to a BIL_001 row because its ChiavePadre matches that row's KeyDic. A new instance builds both
' tables, a cascading foreign key and a relation of the same name in InitClass. A deserialized
' instance instead rebuilds its tables from a stored XML schema string, merges that schema in,
' calls InitVars so the typed fields point at the tables it now holds, and only then reads the
' rows. Clone also calls InitVars after the base copy. The fields dtBIL_001, dtBIL_004 and
' drlBIL_001BIL_004 are shared state that must be re-pointed whenever the Tables or Relations
' collections are rebuilt. The nested BIL_001 table class keeps one field per column and sets the
' same persistence settings in both of its constructors.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data.SqlTypes
Imports System.Xml

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsTraBIL_Periodo
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached typed reference to the BIL_001 table held in Tables. InitClass or InitVars sets it,
    ''' and the _BIL_001 property returns it. It stays Nothing when a deserialized schema had no
    ''' BIL_001 table.
    ''' </summary>
    Private dtBIL_001 As _BIL_001DataTable
    
    ''' <summary>
    ''' Cached typed reference to the BIL_004 table, the child side of the relation. It is set and
    ''' cleared in the same places as dtBIL_001 and is returned by the _BIL_004 property.
    ''' </summary>
    Private dtBIL_004 As _BIL_004DataTable
    
    ''' <summary>
    ''' Relation from BIL_001.KeyDic to BIL_004.ChiavePadre, used to move between a parent row and
    ''' its child rows. It is Nothing after InitVars if no relation with that name is present.
    ''' </summary>
    Private drlBIL_001BIL_004 As System.Data.DataRelation
    
    ''' <summary>
    ''' Builds a new, empty instance whose whole schema comes from InitClass. No rows are loaded.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub
    
    ''' <summary>
    ''' Runs when a serialized instance is read back. The stored XmlSchema string decides the path:
    ''' with a schema, the tables are rebuilt from it; with Nothing, the default schema from
    ''' InitClass is used. In both cases the row data are read last, once tables exist to receive
    ''' them.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' The stored schema text is read as a String. A stored Nothing sends construction to the
        ' InitClass branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' The schema is first read into a separate plain DataSet, so its tables can be looked
            ' up by name before typed wrappers are added to this instance.
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only tables named BIL_001 and BIL_004 get typed wrappers here. Any other table in
            ' the schema is not wrapped, but the Merge below still adds it, as an ordinary table.
            If Not (ds.Tables("BIL_001") Is Nothing) Then
                ' The wrapper constructor shown below takes only the source table's name and does
                ' not call InitClass. The columns described by the schema therefore reach this
                ' table through the Merge further down.
                Me.Tables.Add(New _BIL_001DataTable(ds.Tables("BIL_001")))
            End If
            ' BIL_004 is handled separately from BIL_001, so either table can be present in the
            ' schema without the other.
            If Not (ds.Tables("BIL_004") Is Nothing) Then
                Me.Tables.Add(New _BIL_004DataTable(ds.Tables("BIL_004")))
            End If
            ' Name and constraint enforcement are taken from the schema, so the rebuilt instance
            ' keeps the schema's values rather than the ones InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies in whatever structure the schema has and
            ' this instance lacks: the columns of the two wrapped tables, any other tables, and
            ' constraints and relations such as BIL_001BIL_004. The schema DataSet holds no rows,
            ' so only structure arrives, and passing False for preserveChanges has no rows to act
            ' on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This has to run after the merge, because only then do the tables and the relation
            ' exist under the names InitVars looks up.
            Me.InitVars()
        Else
            ' Without a stored schema, the instance is built exactly as the public constructor
            ' builds it.
            Me.InitClass()
        End If
        ' Reads the serialized rows into the tables set up above. It must come after the schema
        ' steps, or the rows would have no matching tables or columns.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Re-points the typed fields at the tables and relation now held by the collections.
    ''' Deserialization and Clone both call it. A missing table or relation leaves bridator field
    ''' Nothing, and the table-level InitVars is then skipped for it.
    ''' </summary>
    Friend Sub InitVars()
        ' The cast succeeds only when the table under this name is a _BIL_001DataTable or is
        ' Nothing. On the deserialization path the typed wrapper is added before Merge, so Merge
        ' finds the name already taken and does not add a plain table under it.
        Me.dtBIL_001 = CType(Me.Tables("BIL_001"), _BIL_001DataTable)
        If Not (Me.dtBIL_001 Is Nothing) Then
            Me.dtBIL_001.InitVars()
        End If
        Me.dtBIL_004 = CType(Me.Tables("BIL_004"), _BIL_004DataTable)
        If Not (Me.dtBIL_004 Is Nothing) Then
            Me.dtBIL_004.InitVars()
        End If
        ' The Relations indexer returns Nothing when no relation has this name, which happens
        ' after deserializing a schema that lacks the relation.
        Me.drlBIL_001BIL_004 = Me.Relations("BIL_001BIL_004")
    End Sub
    
    ''' <summary>
    ''' Builds the default schema in a fixed order: the tables first, then the constraint and the
    ''' relation. The constraint and relation read KeyDicColumn and ChiavePadreColumn through the
    ''' _BIL_001 and _BIL_004 properties, so dtBIL_001 and dtBIL_004 must already be set when they
    ''' are built.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsTraBIL_Periodo"


        ' With enforcement on, a BIL_004 row whose ChiavePadre is not null and has no matching
        ' KeyDic in BIL_001 is rejected with an exception. A null ChiavePadre is accepted by the
        ' foreign key.
        Me.EnforceConstraints = True
        
        ' The parameterless table constructor calls the table's InitClass, so the columns exist
        ' before the constraint below refers to them.
        Me.dtBIL_001 = New _BIL_001DataTable
        Me.Tables.Add(Me.dtBIL_001)
        
        Me.dtBIL_004 = New _BIL_004DataTable
        ' BIL_004 is added second, as the child table that will carry the foreign key.
        Me.Tables.Add(Me.dtBIL_004)
        
        Dim fkc As System.Data.ForeignKeyConstraint
        ' The foreign key has the same name as the relation added below. Adding it to BIL_004
        ' needs KeyDic in BIL_001 to be unique, and ADO.NET adds a unique constraint on that
        ' column when one is missing, so duplicate KeyDic values are refused from then on.
        fkc = New System.Data.ForeignKeyConstraint("BIL_001BIL_004", New System.Data.DataColumn() {_BIL_001.KeyDicColumn}, New System.Data.DataColumn() {_BIL_004.ChiavePadreColumn})
        ' The constraint belongs to the child table. Bridator rules are set after adding and still take
        ' effect, because they are properties of the same object.
        Me.dtBIL_004.Constraints.Add(fkc)

        ' With None, AcceptChanges and RejectChanges on a BIL_001 row do not carry over to bridator
        ' BIL_004 rows. Each table's row states are committed or rolled back on their own.
        fkc.AcceptRejectRule = System.Data.AcceptRejectRule.None
        ' Deleting a BIL_001 row also deletes every BIL_004 row whose ChiavePadre equals bridator
        ' KeyDic.
        fkc.DeleteRule = System.Data.Rule.Cascade
        ' Changing KeyDic on a BIL_001 row rewrites ChiavePadre in bridator BIL_004 rows, so the
        ' children follow the new key. For example, a key changed from X to Y moves bridator children
        ' from ChiavePadre X to Y.
        fkc.UpdateRule = System.Data.Rule.Cascade

        ' A foreign key on these exact columns already sits on BIL_004, so adding this relation
        ' reuses that constraint instead of creating a second one. The Cascade and None rules set
        ' above therefore stay in effect. The relation also lets code call GetChildRows and
        ' GetParentRow to move between the two tables.
        Me.drlBIL_001BIL_004 = New System.Data.DataRelation("BIL_001BIL_004", _
                                                            New System.Data.DataColumn() {_BIL_001.KeyDicColumn}, _
                                                            New System.Data.DataColumn() {_BIL_004.ChiavePadreColumn})


        Me.Relations.Add(Me.drlBIL_001BIL_004)
    End Sub
    
    ''' <summary>
    ''' Returning False tells design-time serialization not to write out the Tables collection.
    ''' Every constructor path rebuilds the tables itself.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' The same applies to Relations. The relation is recreated by InitClass or brought in by the
    ''' schema merge.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    
    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type exactly equals objtype;
    ''' a table of a derived or base type does not match. For example,
    ''' GetTabellaByType(GetType(_BIL_004DataTable)) returns the BIL_004 table, while a type that
    ''' matches no table yields Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' The collection is walked as Object and each item is cast back to DataTable, because
        ' Tables holds only DataTable instances.
        For Each _object As Object In Me.Tables
            Dim table As System.Data.DataTable = CType(_object, System.Data.DataTable)
            If Object.Equals(table.GetType(), objtype) Then
                Return CType(table, DataTableBase)
            End If
        Next
        ' Nothing is also the result while Tables is empty.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field without looking in Tables, so it is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _BIL_001() As _BIL_001DataTable
        Get
            Return Me.dtBIL_001
        End Get
    End Property
    
    Public ReadOnly Property _BIL_004() As _BIL_004DataTable
        Get
            Return Me.dtBIL_004
        End Get
    End Property
    
    ''' <summary>
    ''' The base Clone copies structure, not rows, into a new instance of this class. InitVars then
    ''' points the clone's typed fields at the tables and relation in the clone's own collections,
    ''' so its _BIL_001 and _BIL_004 properties return the clone's tables.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsTraBIL_Periodo = CType(MyBase.Clone, dsTraBIL_Periodo)
        cln.InitVars()
        Return cln
    End Function
    
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _BIL_001DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each dc field holds one DataColumn of this table, giving typed access to it. The
        ''' declarations only reserve the fields; they hold columns once the table's columns are set
        ''' up.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        ''' <summary>
        ''' KeyDic is the parent side of the BIL_001BIL_004 relation. Its values are matched against
        ''' BIL_004.ChiavePadre, and once the foreign key exists they must be unique within this
        ''' table.
        ''' </summary>
        Private dcKeyDic As System.Data.DataColumn
        
        Private dcKeyRagSoc As System.Data.DataColumn
        
        Private dcKeyCodFis As System.Data.DataColumn
        
        Private dcTipoSoc As System.Data.DataColumn
        
        Private dcParIva As System.Data.DataColumn
        
        Private dcCodFis As System.Data.DataColumn
        
        Private dcSubIns As System.Data.DataColumn
        
        Private dcDenom1 As System.Data.DataColumn
        
        Private dcFiller01 As System.Data.DataColumn
        
        Private dcReddIrap As System.Data.DataColumn
        
        Private dcTipoDich As System.Data.DataColumn
        
        Private dcTipoDichIrap As System.Data.DataColumn
        
        Private dcTipoDichCNM As System.Data.DataColumn
        
        Private dcTipoDichSemp770 As System.Data.DataColumn
        
        Private dcCorrIntParz770 As System.Data.DataColumn
        
        Private dcImpDal As System.Data.DataColumn
        
        Private dcImpAl As System.Data.DataColumn
        
        Private dcSimulazione As System.Data.DataColumn
        
        Private dcPrgTipoDichCNM As System.Data.DataColumn
        
        Private dcPrgTipoDichIrap As System.Data.DataColumn
        
        Private dcPrgTipoDichRed As System.Data.DataColumn
        
        Private dcDatVarOmn As System.Data.DataColumn
        
        Private dcOraVarOmn As System.Data.DataColumn
        
        Private dcCodAnag As System.Data.DataColumn
        
        Private dcNoGestAnag As System.Data.DataColumn
        
        Private dcCodComLeg As System.Data.DataColumn
        
        Private dcComLeg As System.Data.DataColumn
        
        Private dcProLeg As System.Data.DataColumn
        
        Private dcIndLeg As System.Data.DataColumn
        
        Private dcCapLeg As System.Data.DataColumn
        
        Private dcPreTel As System.Data.DataColumn
        
        Private dcNumTel As System.Data.DataColumn
        
        Private dcCodPro1 As System.Data.DataColumn
        
        Private dcDesPro1 As System.Data.DataColumn
        
        Private dcNumRea1 As System.Data.DataColumn
        
        Private dcCapSocEuro As System.Data.DataColumn
        
        Private dcNumAzioni As System.Data.DataColumn
        
        Private dcSotCapitale As System.Data.DataColumn
        
        Private dcCapVersEuro As System.Data.DataColumn
        
        Private dcComCamCom As System.Data.DataColumn
        
        Private dcNomeTrib As System.Data.DataColumn
        
        Private dcQuotaBorsa As System.Data.DataColumn
        
        Private dcAlboCooperativo As System.Data.DataColumn
        
        Private dcSocDir As System.Data.DataColumn
        
        Private dcCodiceAtti As System.Data.DataColumn
        
        Private dcDescrAtt As System.Data.DataColumn
        
        Private dcDenomCapo As System.Data.DataColumn
        
        Private dcCodEst As System.Data.DataColumn
        
        Private dcEstero As System.Data.DataColumn
        
        Private dcIndicazioneXBRL As System.Data.DataColumn
        
        Private dcSocLiquida As System.Data.DataColumn
        
        Private dcSocUnico As System.Data.DataColumn
        
        Private dcFiller02 As System.Data.DataColumn
        
        Private dcFiller03 As System.Data.DataColumn
        
        Private dcFiller04 As System.Data.DataColumn
        
        Private dcFiller05 As System.Data.DataColumn
        
        Private dcFiller06 As System.Data.DataColumn
        
        Private dcFiller07 As System.Data.DataColumn
        
        Private dcFiller08 As System.Data.DataColumn
        
        Private dcFiller09 As System.Data.DataColumn
        
        Private dcFiller10 As System.Data.DataColumn
        
        Private dcFiller11 As System.Data.DataColumn
        
        Private dcFiller12 As System.Data.DataColumn
        
        Private dcFiller13 As System.Data.DataColumn
        
        Private dcFiller14 As System.Data.DataColumn
        
        Private dcEMail As System.Data.DataColumn
        
        Private dcNonInviareMail As System.Data.DataColumn
        
        Private dcTipoAmm As System.Data.DataColumn
        
        Private dcDatVarAmm As System.Data.DataColumn
        
        Private dcOraVarAmm As System.Data.DataColumn
        
        Private dcCognAmm As System.Data.DataColumn
        
        Private dcNomeAmm As System.Data.DataColumn
        
        Private dcCodAnaAmm As System.Data.DataColumn
        
        Private dcCognLiq As System.Data.DataColumn
        
        Private dcNomeLiq As System.Data.DataColumn
        
        Private dcCodAnaLiq As System.Data.DataColumn
        
        Private dcCognPres As System.Data.DataColumn
        
        Private dcNomePres As System.Data.DataColumn
        
        Private dcFirmaDocPDFPres As System.Data.DataColumn
        
        Private dcCodAnaPres As System.Data.DataColumn
        
        Private dcCognAmmiDel As System.Data.DataColumn
        
        Private dcNomeAmmiDel As System.Data.DataColumn
        
        Private dcFirmaDocPDFAmmiDel As System.Data.DataColumn
        
        Private dcCodAnaAmmiDel As System.Data.DataColumn
        
        Private dcCognAmmiDis As System.Data.DataColumn
        
        Private dcNomeAmmiDis As System.Data.DataColumn
        
        Private dcCodAnaAmmiDis As System.Data.DataColumn
        
        ''' <summary>
        ''' From here through CodAnaAmmiCon5, the fields repeat as one group per suffix 1 to 5, and
        ''' each group holds Cogn, Nome, FirmaDocPDF and CodAna columns, in that order.
        ''' </summary>
        Private dcCognAmmiCon1 As System.Data.DataColumn
        
        Private dcNomeAmmiCon1 As System.Data.DataColumn
        
        Private dcFirmaDocPDF01 As System.Data.DataColumn
        
        Private dcCodAnaAmmiCon1 As System.Data.DataColumn
        
        Private dcCognAmmiCon2 As System.Data.DataColumn
        
        Private dcNomeAmmiCon2 As System.Data.DataColumn
        
        Private dcFirmaDocPDF02 As System.Data.DataColumn
        
        Private dcCodAnaAmmiCon2 As System.Data.DataColumn
        
        Private dcCognAmmiCon3 As System.Data.DataColumn
        
        Private dcNomeAmmiCon3 As System.Data.DataColumn
        
        Private dcFirmaDocPDF03 As System.Data.DataColumn
        
        Private dcCodAnaAmmiCon3 As System.Data.DataColumn
        
        Private dcCognAmmiCon4 As System.Data.DataColumn
        
        Private dcNomeAmmiCon4 As System.Data.DataColumn
        
        Private dcFirmaDocPDF04 As System.Data.DataColumn
        
        Private dcCodAnaAmmiCon4 As System.Data.DataColumn
        
        Private dcCognAmmiCon5 As System.Data.DataColumn
        
        Private dcNomeAmmiCon5 As System.Data.DataColumn
        
        Private dcFirmaDocPDF05 As System.Data.DataColumn
        
        Private dcCodAnaAmmiCon5 As System.Data.DataColumn
        
        Private dcCognPresDual As System.Data.DataColumn
        
        Private dcNomePresDual As System.Data.DataColumn
        
        Private dcCodAnaPresDual As System.Data.DataColumn
        
        Private dcCognColl As System.Data.DataColumn
        
        Private dcNomeColl As System.Data.DataColumn
        
        Private dcCodAnaColl As System.Data.DataColumn
        
        Private dcCognPresComi As System.Data.DataColumn
        
        Private dcNomePresComi As System.Data.DataColumn
        
        Private dcCodAnaPresComi As System.Data.DataColumn
        
        Private dcCognPresCons As System.Data.DataColumn
        
        Private dcNomePresCons As System.Data.DataColumn
        
        Private dcCodAnaPresCons As System.Data.DataColumn
        
        Private dcRevisoCognome As System.Data.DataColumn
        
        Private dcRevisoNome As System.Data.DataColumn
        
        Private dcCodAnaRev As System.Data.DataColumn
        
        Private dcSegreCognome As System.Data.DataColumn
        
        Private dcSegreNome As System.Data.DataColumn
        
        Private dcModalita As System.Data.DataColumn
        
        Private dcCodUfficio As System.Data.DataColumn
        
        Private dcSubCodUfficio As System.Data.DataColumn
        
        Private dcDesUfficio As System.Data.DataColumn
        
        Private dcCodPro2 As System.Data.DataColumn
        
        Private dcDesPro2 As System.Data.DataColumn
        
        Private dcNumRea2 As System.Data.DataColumn
        
        Private dcAutorizzazione As System.Data.DataColumn
        
        Private dcDataSottAll As System.Data.DataColumn
        
        Private dcCodComSottAll As System.Data.DataColumn
        
        Private dcComSottAll As System.Data.DataColumn
        
        Private dcDataRegVerb As System.Data.DataColumn
        
        Private dcNumRegVerb As System.Data.DataColumn
        
        Private dcCodicePratica As System.Data.DataColumn
        
        Private dcPagineNI As System.Data.DataColumn
        
        Private dcCognPresDir As System.Data.DataColumn
        
        Private dcNomePresDir As System.Data.DataColumn
        
        Private dcProfCognome As System.Data.DataColumn
        
        Private dcProfNome As System.Data.DataColumn
        
        Private dcProfCF As System.Data.DataColumn
        
        Private dcProfQualifica As System.Data.DataColumn
        
        Private dcNumeroAlbo As System.Data.DataColumn
        
        Private dcSiglaProvincia As System.Data.DataColumn
        
        Private dcDesProvincia As System.Data.DataColumn
        
        Private dcCognPresDel As System.Data.DataColumn
        
        Private dcNomePresDel As System.Data.DataColumn
        
        Private dcConformitaDesNI As System.Data.DataColumn
        
        Private dcDichConfCod As System.Data.DataColumn
        
        Private dcDichConfNPag As System.Data.DataColumn
        
        Private dcConformitaDesVA As System.Data.DataColumn
        
        Private dcConformitaDesAA As System.Data.DataColumn
        
        Private dcConformitaDesAI As System.Data.DataColumn
        
        Private dcConformitaDesXX As System.Data.DataColumn
        
        Private dcDenGruppoSoc As System.Data.DataColumn
        
        Private dcFiller15 As System.Data.DataColumn
        
        Private dcFiller16 As System.Data.DataColumn
        
        Private dcFiller17 As System.Data.DataColumn
        
        Private dcFiller18 As System.Data.DataColumn
        
        Private dcFiller19 As System.Data.DataColumn
        
        Private dcFiller20 As System.Data.DataColumn
        
        Private dcFiller21 As System.Data.DataColumn
        
        Private dcEscludi_NI As System.Data.DataColumn
        
        Private dcEscludi_VA As System.Data.DataColumn
        
        Private dcEscludi_VP As System.Data.DataColumn
        
        Private dcEscludi_AA As System.Data.DataColumn
        
        Private dcEscludi_AI As System.Data.DataColumn
        
        Private dcDataApproBil As System.Data.DataColumn
        
        Private dcQualifica As System.Data.DataColumn
        
        Private dcFiller22 As System.Data.DataColumn
        
        Private dcCodiceValuta As System.Data.DataColumn
        
        ''' <summary>
        ''' The ColleLiqui fields repeat one group per suffix 1 to 5, each group holding Cogn, Nome
        ''' and CodAna. Further ColleLiqui columns with the same suffixes appear later as
        ''' FirmaPDFLiqui, DatNas, CodCom, Com and the residence blocks.
        ''' </summary>
        Private dcCognColleLiqui1 As System.Data.DataColumn
        
        Private dcNomeColleLiqui1 As System.Data.DataColumn
        
        Private dcCodAnaColleLiqui1 As System.Data.DataColumn
        
        Private dcCognColleLiqui2 As System.Data.DataColumn
        
        Private dcNomeColleLiqui2 As System.Data.DataColumn
        
        Private dcCodAnaColleLiqui2 As System.Data.DataColumn
        
        Private dcCognColleLiqui3 As System.Data.DataColumn
        
        Private dcNomeColleLiqui3 As System.Data.DataColumn
        
        Private dcCodAnaColleLiqui3 As System.Data.DataColumn
        
        Private dcCognColleLiqui4 As System.Data.DataColumn
        
        Private dcNomeColleLiqui4 As System.Data.DataColumn
        
        Private dcCodAnaColleLiqui4 As System.Data.DataColumn
        
        Private dcCognColleLiqui5 As System.Data.DataColumn
        
        Private dcNomeColleLiqui5 As System.Data.DataColumn
        
        Private dcCodAnaColleLiqui5 As System.Data.DataColumn
        
        Private dcAziendaDiProva As System.Data.DataColumn
        
        Private dcFirmaPDFLiqui01 As System.Data.DataColumn
        
        Private dcFirmaPDFLiqui02 As System.Data.DataColumn
        
        Private dcFirmaPDFLiqui03 As System.Data.DataColumn
        
        Private dcFirmaPDFLiqui04 As System.Data.DataColumn
        
        Private dcFirmaPDFLiqui05 As System.Data.DataColumn
        
        Private dcDichConfVANPag As System.Data.DataColumn
        
        Private dcDichConfXXNPag As System.Data.DataColumn
        
        Private dcDichConfAANPag As System.Data.DataColumn
        
        Private dcVar_Data As System.Data.DataColumn
        
        Private dcVar_Ora As System.Data.DataColumn
        
        Private dcVar_SiglaOp As System.Data.DataColumn
        
        Private dcID_Posizione As System.Data.DataColumn
        
        Private dcProfCodAnaInt As System.Data.DataColumn
        
        ''' <summary>
        ''' From here the fields come in threes per role, DatNas, CodCom and Com. The role suffixes
        ''' are not spelled the same way in every field, for example DatNasPre beside CodComPres,
        ''' and DatNasAmmDel beside CodFisAmmiDel, so each field must be referred to by its name
        ''' exactly as written.
        ''' </summary>
        Private dcDatNasAmm As System.Data.DataColumn
        
        Private dcCodComAmm As System.Data.DataColumn
        
        Private dcComAmm As System.Data.DataColumn
        
        Private dcDatNasLiq As System.Data.DataColumn
        
        Private dcCodComLiq As System.Data.DataColumn
        
        Private dcComLiq As System.Data.DataColumn
        
        Private dcDatNasColleLiqui1 As System.Data.DataColumn
        
        Private dcCodComColleLiqui1 As System.Data.DataColumn
        
        Private dcComColleLiqui1 As System.Data.DataColumn
        
        Private dcDatNasColleLiqui2 As System.Data.DataColumn
        
        Private dcCodComColleLiqui2 As System.Data.DataColumn
        
        Private dcComColleLiqui2 As System.Data.DataColumn
        
        Private dcDatNasColleLiqui3 As System.Data.DataColumn
        
        Private dcCodComColleLiqui3 As System.Data.DataColumn
        
        Private dcComColleLiqui3 As System.Data.DataColumn
        
        Private dcDatNasColleLiqui4 As System.Data.DataColumn
        
        Private dcCodComColleLiqui4 As System.Data.DataColumn
        
        Private dcComColleLiqui4 As System.Data.DataColumn
        
        Private dcDatNasColleLiqui5 As System.Data.DataColumn
        
        Private dcCodComColleLiqui5 As System.Data.DataColumn
        
        Private dcComColleLiqui5 As System.Data.DataColumn
        
        Private dcDatNasPre As System.Data.DataColumn
        
        Private dcCodComPres As System.Data.DataColumn
        
        Private dcComPres As System.Data.DataColumn
        
        Private dcDatNasAmmDel As System.Data.DataColumn
        
        Private dcCodComAmmDel As System.Data.DataColumn
        
        Private dcComAmmDel As System.Data.DataColumn
        
        Private dcDatNasAmmiDis As System.Data.DataColumn
        
        Private dcCodComAmmiDis As System.Data.DataColumn
        
        Private dcComAmmiDis As System.Data.DataColumn
        
        Private dcDatNasAmmiCon1 As System.Data.DataColumn
        
        Private dcCodComAmmiCon1 As System.Data.DataColumn
        
        Private dcComAmmiCon1 As System.Data.DataColumn
        
        Private dcDatNasAmmiCon2 As System.Data.DataColumn
        
        Private dcCodComAmmiCon2 As System.Data.DataColumn
        
        Private dcComAmmiCon2 As System.Data.DataColumn
        
        Private dcDatNasAmmiCon3 As System.Data.DataColumn
        
        Private dcCodComAmmiCon3 As System.Data.DataColumn
        
        Private dcComAmmiCon3 As System.Data.DataColumn
        
        Private dcDatNasAmmiCon4 As System.Data.DataColumn
        
        Private dcCodComAmmiCon4 As System.Data.DataColumn
        
        Private dcComAmmiCon4 As System.Data.DataColumn
        
        Private dcDatNasAmmiCon5 As System.Data.DataColumn
        
        Private dcCodComAmmiCon5 As System.Data.DataColumn
        
        Private dcComAmmiCon5 As System.Data.DataColumn
        
        Private dcDatNasPresDir As System.Data.DataColumn
        
        Private dcCodComPresDir As System.Data.DataColumn
        
        Private dcComPresDir As System.Data.DataColumn
        
        Private dcDatNasPresDual As System.Data.DataColumn
        
        Private dcCodComPresDual As System.Data.DataColumn
        
        Private dcComPresDual As System.Data.DataColumn
        
        Private dcProfCodComFis As System.Data.DataColumn
        
        Private dcProfComFis As System.Data.DataColumn
        
        Private dcProfProFis As System.Data.DataColumn
        
        Private dcProfIndFis As System.Data.DataColumn
        
        Private dcProfCapFis As System.Data.DataColumn
        
        Private dcProfPreTel As System.Data.DataColumn
        
        Private dcProfNumTel As System.Data.DataColumn
        
        Private dcProfEMail As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcTelefono As System.Data.DataColumn
        
        Private dcProfTelefono As System.Data.DataColumn
        
        ''' <summary>
        ''' From here each role gets a block of eight fields in the same order: CodFis, CodComRes,
        ''' ComRes, PrRes, CapRes, IndRes, Telefono and EMail. The roles are Amm, Liq, ColleLiqui 1
        ''' to 5, Pres, AmmiDel, AmmiDis, AmmiCon 1 to 5, PresDir and PresDel.
        ''' </summary>
        Private dcCodFisAmm As System.Data.DataColumn
        
        Private dcCodComResAmm As System.Data.DataColumn
        
        Private dcComResAmm As System.Data.DataColumn
        
        Private dcPrResAmm As System.Data.DataColumn
        
        Private dcCapResAmm As System.Data.DataColumn
        
        Private dcIndResAmm As System.Data.DataColumn
        
        Private dcTelefonoAmm As System.Data.DataColumn
        
        Private dcEMailAmm As System.Data.DataColumn
        
        Private dcCodFisLiq As System.Data.DataColumn
        
        Private dcCodComResLiq As System.Data.DataColumn
        
        Private dcComResLiq As System.Data.DataColumn
        
        Private dcPrResLiq As System.Data.DataColumn
        
        Private dcCapResLiq As System.Data.DataColumn
        
        Private dcIndResLiq As System.Data.DataColumn
        
        Private dcTelefonoLiq As System.Data.DataColumn
        
        Private dcEMailLiq As System.Data.DataColumn
        
        Private dcCodFisColleLiqui1 As System.Data.DataColumn
        
        Private dcCodComResColleLiqui1 As System.Data.DataColumn
        
        Private dcComResColleLiqui1 As System.Data.DataColumn
        
        Private dcPrResColleLiqui1 As System.Data.DataColumn
        
        Private dcCapResColleLiqui1 As System.Data.DataColumn
        
        Private dcIndResColleLiqui1 As System.Data.DataColumn
        
        Private dcTelefonoColleLiqui1 As System.Data.DataColumn
        
        Private dcEMailColleLiqui1 As System.Data.DataColumn
        
        Private dcCodFisColleLiqui2 As System.Data.DataColumn
        
        Private dcCodComResColleLiqui2 As System.Data.DataColumn
        
        Private dcComResColleLiqui2 As System.Data.DataColumn
        
        Private dcPrResColleLiqui2 As System.Data.DataColumn
        
        Private dcCapResColleLiqui2 As System.Data.DataColumn
        
        Private dcIndResColleLiqui2 As System.Data.DataColumn
        
        Private dcTelefonoColleLiqui2 As System.Data.DataColumn
        
        Private dcEMailColleLiqui2 As System.Data.DataColumn
        
        Private dcCodFisColleLiqui3 As System.Data.DataColumn
        
        Private dcCodComResColleLiqui3 As System.Data.DataColumn
        
        Private dcComResColleLiqui3 As System.Data.DataColumn
        
        Private dcPrResColleLiqui3 As System.Data.DataColumn
        
        Private dcCapResColleLiqui3 As System.Data.DataColumn
        
        Private dcIndResColleLiqui3 As System.Data.DataColumn
        
        Private dcTelefonoColleLiqui3 As System.Data.DataColumn
        
        Private dcEMailColleLiqui3 As System.Data.DataColumn
        
        Private dcCodFisColleLiqui4 As System.Data.DataColumn
        
        Private dcCodComResColleLiqui4 As System.Data.DataColumn
        
        Private dcComResColleLiqui4 As System.Data.DataColumn
        
        Private dcPrResColleLiqui4 As System.Data.DataColumn
        
        Private dcCapResColleLiqui4 As System.Data.DataColumn
        
        Private dcIndResColleLiqui4 As System.Data.DataColumn
        
        Private dcTelefonoColleLiqui4 As System.Data.DataColumn
        
        Private dcEMailColleLiqui4 As System.Data.DataColumn
        
        Private dcCodFisColleLiqui5 As System.Data.DataColumn
        
        Private dcCodComResColleLiqui5 As System.Data.DataColumn
        
        Private dcComResColleLiqui5 As System.Data.DataColumn
        
        Private dcPrResColleLiqui5 As System.Data.DataColumn
        
        Private dcCapResColleLiqui5 As System.Data.DataColumn
        
        Private dcIndResColleLiqui5 As System.Data.DataColumn
        
        Private dcTelefonoColleLiqui5 As System.Data.DataColumn
        
        Private dcEMailColleLiqui5 As System.Data.DataColumn
        
        Private dcCodFisPres As System.Data.DataColumn
        
        Private dcCodComResPres As System.Data.DataColumn
        
        Private dcComResPres As System.Data.DataColumn
        
        Private dcPrResPres As System.Data.DataColumn
        
        Private dcCapResPres As System.Data.DataColumn
        
        Private dcIndResPres As System.Data.DataColumn
        
        Private dcTelefonoPres As System.Data.DataColumn
        
        Private dcEMailPres As System.Data.DataColumn
        
        Private dcCodFisAmmiDel As System.Data.DataColumn
        
        Private dcCodComResAmmiDel As System.Data.DataColumn
        
        Private dcComResAmmiDel As System.Data.DataColumn
        
        Private dcPrResAmmiDel As System.Data.DataColumn
        
        Private dcCapResAmmiDel As System.Data.DataColumn
        
        Private dcIndResAmmiDel As System.Data.DataColumn
        
        Private dcTelefonoAmmiDel As System.Data.DataColumn
        
        Private dcEMailAmmiDel As System.Data.DataColumn
        
        Private dcCodFisAmmiDis As System.Data.DataColumn
        
        Private dcCodComResAmmiDis As System.Data.DataColumn
        
        Private dcComResAmmiDis As System.Data.DataColumn
        
        Private dcPrResAmmiDis As System.Data.DataColumn
        
        Private dcCapResAmmiDis As System.Data.DataColumn
        
        Private dcIndResAmmiDis As System.Data.DataColumn
        
        Private dcTelefonoAmmiDis As System.Data.DataColumn
        
        Private dcEMailAmmiDis As System.Data.DataColumn
        
        Private dcCodFisAmmiCon1 As System.Data.DataColumn
        
        Private dcCodComResAmmiCon1 As System.Data.DataColumn
        
        Private dcComResAmmiCon1 As System.Data.DataColumn
        
        Private dcPrResAmmiCon1 As System.Data.DataColumn
        
        Private dcCapResAmmiCon1 As System.Data.DataColumn
        
        Private dcIndResAmmiCon1 As System.Data.DataColumn
        
        Private dcTelefonoAmmiCon1 As System.Data.DataColumn
        
        Private dcEMailAmmiCon1 As System.Data.DataColumn
        
        Private dcCodFisAmmiCon2 As System.Data.DataColumn
        
        Private dcCodComResAmmiCon2 As System.Data.DataColumn
        
        Private dcComResAmmiCon2 As System.Data.DataColumn
        
        Private dcPrResAmmiCon2 As System.Data.DataColumn
        
        Private dcCapResAmmiCon2 As System.Data.DataColumn
        
        Private dcIndResAmmiCon2 As System.Data.DataColumn
        
        Private dcTelefonoAmmiCon2 As System.Data.DataColumn
        
        Private dcEMailAmmiCon2 As System.Data.DataColumn
        
        Private dcCodFisAmmiCon3 As System.Data.DataColumn
        
        Private dcCodComResAmmiCon3 As System.Data.DataColumn
        
        Private dcComResAmmiCon3 As System.Data.DataColumn
        
        Private dcPrResAmmiCon3 As System.Data.DataColumn
        
        Private dcCapResAmmiCon3 As System.Data.DataColumn
        
        Private dcIndResAmmiCon3 As System.Data.DataColumn
        
        Private dcTelefonoAmmiCon3 As System.Data.DataColumn
        
        Private dcEMailAmmiCon3 As System.Data.DataColumn
        
        Private dcCodFisAmmiCon4 As System.Data.DataColumn
        
        Private dcCodComResAmmiCon4 As System.Data.DataColumn
        
        Private dcComResAmmiCon4 As System.Data.DataColumn
        
        Private dcPrResAmmiCon4 As System.Data.DataColumn
        
        Private dcCapResAmmiCon4 As System.Data.DataColumn
        
        Private dcIndResAmmiCon4 As System.Data.DataColumn
        
        Private dcTelefonoAmmiCon4 As System.Data.DataColumn
        
        Private dcEMailAmmiCon4 As System.Data.DataColumn
        
        Private dcCodFisAmmiCon5 As System.Data.DataColumn
        
        Private dcCodComResAmmiCon5 As System.Data.DataColumn
        
        Private dcComResAmmiCon5 As System.Data.DataColumn
        
        Private dcPrResAmmiCon5 As System.Data.DataColumn
        
        Private dcCapResAmmiCon5 As System.Data.DataColumn
        
        Private dcIndResAmmiCon5 As System.Data.DataColumn
        
        Private dcTelefonoAmmiCon5 As System.Data.DataColumn
        
        Private dcEMailAmmiCon5 As System.Data.DataColumn
        
        Private dcCodFisPresDir As System.Data.DataColumn
        
        Private dcCodComResPresDir As System.Data.DataColumn
        
        Private dcComResPresDir As System.Data.DataColumn
        
        Private dcPrResPresDir As System.Data.DataColumn
        
        Private dcCapResPresDir As System.Data.DataColumn
        
        Private dcIndResPresDir As System.Data.DataColumn
        
        Private dcTelefonoPresDir As System.Data.DataColumn
        
        Private dcEMailPresDir As System.Data.DataColumn
        
        Private dcCodFisPresDel As System.Data.DataColumn
        
        Private dcCodComResPresDel As System.Data.DataColumn
        
        Private dcComResPresDel As System.Data.DataColumn
        
        Private dcPrResPresDel As System.Data.DataColumn
        
        Private dcCapResPresDel As System.Data.DataColumn
        
        Private dcIndResPresDel As System.Data.DataColumn
        
        Private dcTelefonoPresDel As System.Data.DataColumn
        
        Private dcEMailPresDel As System.Data.DataColumn
        
        Private dcInsManProf As System.Data.DataColumn
        
        Private dcDataUltimoPeriodo As System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a table named BIL_001 whose columns come from InitClass, then sets the inherited
        ''' persistence properties. The other constructor sets the same five properties to the same
        ''' values, so a table built either way reports the same settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("BIL_001")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Used by the dataset's deserialization constructor. Only the TableName of the given table
        ''' is taken, and InitClass is not called here, so the columns of the new table come from
        ''' the schema Merge that follows in the dataset constructor.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            ' The values below must stay identical to those in the parameterless constructor, so
            ' that a deserialized table and a freshly built one carry the same settings.
            Me.NomeDatabase = "BNSTUDIO"
            Me.YearForDbUnico = "0000"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
    End Class
    
End Class
