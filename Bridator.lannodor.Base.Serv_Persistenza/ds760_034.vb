' A typed DataSet that holds one table, "760_034", whose nested class derives from DataTableBase
' and declares a long list of column fields plus fixed database, year and program settings. A new
' set runs InitClass, which creates the table and registers it. The serialization constructor
' instead rebuilds the structure from the XmlSchema string stored in SerializationInfo, merges
' that structure in, and then reads the serialized data. The private field dt760_034 is meant to
' point at the same object as Tables("760_034"): InitClass sets it directly, and InitVars re-reads
' it after deserialization and after Clone. The _760_034 property returns that field, and
' GetTabellaByType looks a table up by runtime type instead of by name.
Imports System.Runtime.Serialization
Imports System.Xml


Imports Bridator.Framework.Base.Serv_DefBase
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_034
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "構築関連 "

    ''' <summary>
    ''' The base DataSetBase constructor runs first, then InitClass, so the table exists and the
    ''' field is set before the caller receives the object.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'シリアライズ用コンストラクタ
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The XmlSchema entry is read first because it decides where the structure comes from: the
        ' stream or InitClass. GetValue throws if the entry is absent, and CStr turns a stored
        ' null into Nothing, which sends control to the Else branch.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If strSchema IsNot Nothing Then
            ' A scratch DataSet takes the schema, so the table name can be checked and the
            ' set-level settings copied before anything is added to this instance.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table named exactly "760_034" gets the typed class. That typed table is
            ' created from the name alone, and its columns come from the Merge below. If the
            ' schema has no such table, no typed table is added and the field is Nothing after
            ' InitVars.
            If ds.Tables("760_034") IsNot Nothing Then Tables.Add(New _760_034DataTable(ds.Tables("760_034")))
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies into this set every table and column of
            ' the scratch schema that is not already present, so the empty typed table gains its
            ' columns here. The scratch set holds schema only, so preserveChanges False has no
            ' rows to act on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after the Merge, so that the field and the table's own InitVars
            ' see the table in its final, merged form.
            InitVars()
        Else
            ' With no stored schema, the set falls back to the same structure as a freshly
            ' constructed instance.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized row data into the existing tables, so
        ' it must run last, once the structure from either branch is in place.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name in the Tables collection instead of trusting a cached reference,
    ''' which is why Clone and the serialization constructor call it after the collection changes.
    ''' </summary>
    Friend Overloads Sub InitVars()
        dt760_034 = CType(Tables("760_034"), _760_034DataTable)
        ' A missing table leaves the field as Nothing and skips the table's InitVars without
        ' raising an error.
        If Not dt760_034 Is Nothing Then dt760_034.InitVars()
    End Sub

    Private Sub InitClass()
        ' These defaults apply only to a set created from scratch. The serialization
        ' constructor takes bridator name and constraint setting from the stored schema.
        DataSetName = "ds760_034"
        ' With EnforceConstraints True, a row that breaks a constraint of the table raises an
        ' exception when it is added or changed, instead of being accepted.
        EnforceConstraints = True
        ' The same object goes into the field and into Tables, which keeps the _760_034 property
        ' and Tables("760_034") in agreement for a new set.
        dt760_034 = New _760_034DataTable()
        Tables.Add(dt760_034)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection from being written out as a property.
        ' The typed set builds bridator table itself, in InitClass or from the XmlSchema entry.
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise left out of property serialization. No code in this class creates a
    ''' relation, so the set carries none of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Looks up a table of this set by bridator runtime type instead of by name.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Each table in the collection is checked in order, and the first one whose runtime type
        ' matches is returned.
        Dim dt As DataTable
        For Each dt In Tables
            ' The test is exact type equality through the shared Object.Equals, so a table of a
            ' type derived from objtype does not match. For example, passing
            ' GetType(_760_034DataTable) to a new set returns the same object as the _760_034
            ' property. The CType throws InvalidCastException if the matching table is not a
            ' DataTableBase.
            If Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        ' Nothing comes back when no table matches, including when objtype is Nothing, since
        ' comparing a real type with Nothing is False.
        Return Nothing
    End Function

#End Region


    Public ReadOnly Property _760_034() As _760_034DataTable
        Get
            ' Returns the cached field with no lookup. It is Nothing after a deserialization whose
            ' schema had no "760_034" table, so callers on that path must check before use.
            Return dt760_034
        End Get
    End Property


    Public Overloads Overrides Function Clone() As DataSet
        Dim cln As ds760_034
        ' DataSet.Clone copies structure but no rows. The cast expects the base clone to have this
        ' runtime type and throws InvalidCastException otherwise.
        cln = CType(MyBase.Clone(), ds760_034)
        ' InitVars points the clone's typed field at the table in the clone's own Tables
        ' collection. Skipping it would leave the property of the copy out of step with bridator
        ' tables.
        cln.InitVars()
        ' The override signature makes the return type DataSet, so callers cast back to ds760_034
        ' to reach the typed property.
        Return cln
    End Function

    ''' <summary>
    ''' Written only by InitClass and InitVars, and read by the _760_034 property and by InitVars
    ''' when it forwards to the table.
    ''' </summary>
    Private dt760_034 As _760_034DataTable

#Region " _760_034DataTable "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_034DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One DataColumn reference per column of the table. Most names come in pairs, one plain
        ''' and one with an I_ prefix, and the later groups with _2, IRata, IIRata and _Comp endings
        ''' keep the same pairing.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcDicOrig As System.Data.DataColumn
        Private dcCalc_X As System.Data.DataColumn
        Private dcDataVer As System.Data.DataColumn
        Private dcNumVer As System.Data.DataColumn
        Private dcSalIrpeg As System.Data.DataColumn
        Private dcSalIrap As System.Data.DataColumn
        Private dcAc1Irpeg As System.Data.DataColumn
        Private dcAc1Irap As System.Data.DataColumn
        Private dcImpSosAgr As System.Data.DataColumn
        Private dcEccVersTS As System.Data.DataColumn
        Private dcEccAgrRU As System.Data.DataColumn
        Private dcImpSosQ8 As System.Data.DataColumn
        Private dcImpSosQ9 As System.Data.DataColumn
        Private dcImpSosQ14 As System.Data.DataColumn
        Private dcImpSosIAS As System.Data.DataColumn
        Private dcImpSosQ19_Ires As System.Data.DataColumn
        Private dcImpSosQ20 As System.Data.DataColumn
        Private dcImpSosQ24 As System.Data.DataColumn
        Private dcImpSosQ25c4 As System.Data.DataColumn
        Private dcImpSosQ25c6 As System.Data.DataColumn
        Private dcImpSosQ28 As System.Data.DataColumn
        Private dcImpSosQ37 As System.Data.DataColumn
        Private dcImpSosQ38c2 As System.Data.DataColumn
        Private dcImpSosQ42 As System.Data.DataColumn
        Private dcImpSosQ48Saldo As System.Data.DataColumn
        Private dcImpSosQ48IAcc As System.Data.DataColumn
        Private dcImpSosQ49Saldo As System.Data.DataColumn
        Private dcImpSosQ49IAcc As System.Data.DataColumn
        Private dcImpSosQ52 As System.Data.DataColumn
        Private dcImpSosQ53 As System.Data.DataColumn
        Private dcImpSosQ58IRata As System.Data.DataColumn
        Private dcImpSosQ60IRata As System.Data.DataColumn
        Private dcImpSosQ61IRata As System.Data.DataColumn
        Private dcImpSosQ69Cod1 As System.Data.DataColumn
        Private dcImpSosQ62Saldo As System.Data.DataColumn
        Private dcImpSosQ43Saldo As System.Data.DataColumn
        Private dcImpSosNoleggio As System.Data.DataColumn
        Private dcRiconosciQ92IRata As System.Data.DataColumn
        Private dcAffrancaQ93IRata As System.Data.DataColumn
        Private dcImpSosT29 As System.Data.DataColumn
        Private dcImpSosT10 As System.Data.DataColumn
        Private dcImpSosT105 As System.Data.DataColumn
        Private dcImpSosQ62IAcc As System.Data.DataColumn
        Private dcImpSosQ43IAcc As System.Data.DataColumn
        Private dcEccVersVS As System.Data.DataColumn
        Private dcTassPlusvIres As System.Data.DataColumn
        Private dcTassPlusvMagg As System.Data.DataColumn
        Private dcTassPlusvIntFin As System.Data.DataColumn
        Private dcTassPlusvSocConc As System.Data.DataColumn
        Private dcTassPlusvAdd As System.Data.DataColumn
        Private dcImpSosT As System.Data.DataColumn
        Private dcImpSosM As System.Data.DataColumn
        Private dcImpSosM4 As System.Data.DataColumn
        Private dcImpSosM5 As System.Data.DataColumn
        Private dcImpSosMSezII As System.Data.DataColumn
        Private dcAc1QuadroM As System.Data.DataColumn
        Private dcImpSosMRataI As System.Data.DataColumn
        Private dcTotAdegua As System.Data.DataColumn
        Private dcIvaStudi_E As System.Data.DataColumn
        Private dcIvaStudi_F As System.Data.DataColumn
        Private dcIvaStudi_G As System.Data.DataColumn
        Private dcTotStudi As System.Data.DataColumn
        Private dcDirCamPrinc As System.Data.DataColumn
        Private dcDirCamUniLoc As System.Data.DataColumn
        Private dcDirCamTot As System.Data.DataColumn
        Private dcImpostaRM As System.Data.DataColumn
        Private dcImpostaRM_IAcc As System.Data.DataColumn
        Private dcTotSal As System.Data.DataColumn
        Private dcAc2Irpeg As System.Data.DataColumn
        Private dcAc2Irap As System.Data.DataColumn
        Private dcAc2QuadroM As System.Data.DataColumn
        Private dcAc2Q48 As System.Data.DataColumn
        Private dcAc2Q49 As System.Data.DataColumn
        Private dcAc2MaggIres As System.Data.DataColumn
        Private dcAc2AddIres As System.Data.DataColumn
        Private dcTotAccII As System.Data.DataColumn
        Private dcIrpeg_Comp As System.Data.DataColumn
        Private dcIrap_Comp As System.Data.DataColumn
        Private dcK_Comp As System.Data.DataColumn
        Private dcI1_Comp As System.Data.DataColumn
        Private dcI2_Comp As System.Data.DataColumn
        Private dcM_Comp As System.Data.DataColumn
        Private dcQ2S_Comp As System.Data.DataColumn
        Private dcQ3S_Comp As System.Data.DataColumn
        Private dcQ3BS_Comp As System.Data.DataColumn
        Private dcQ4AS_Comp As System.Data.DataColumn
        Private dcQ4BS_Comp As System.Data.DataColumn
        Private dcQ5S_Comp As System.Data.DataColumn
        Private dcQ6AS_Comp As System.Data.DataColumn
        Private dcQ6BS_Att_S_Comp As System.Data.DataColumn
        Private dcQ6BS_Cre_S_Comp As System.Data.DataColumn
        Private dcQ6BS_Alt_S_Comp As System.Data.DataColumn
        Private dcQ9S_Comp As System.Data.DataColumn
        Private dcQ10S_Comp As System.Data.DataColumn
        Private dcQ11AS_Comp As System.Data.DataColumn
        Private dcQ11BS_Comp As System.Data.DataColumn
        Private dcQ12S_Comp As System.Data.DataColumn
        Private dcQ13S_Comp As System.Data.DataColumn
        Private dcQ14S_Comp As System.Data.DataColumn
        Private dcQ17TerrS_Comp As System.Data.DataColumn
        Private dcQ17PartS_Comp As System.Data.DataColumn
        Private dcQ18S_Comp As System.Data.DataColumn
        Private dcQ20S_Comp As System.Data.DataColumn
        Private dcQ23S_Comp As System.Data.DataColumn
        Private dcQ23CS_Comp As System.Data.DataColumn
        Private dcT7_Comp As System.Data.DataColumn
        Private dcT_Comp As System.Data.DataColumn
        Private dcM1_Comp As System.Data.DataColumn
        Private dcM2_Comp As System.Data.DataColumn
        Private dcM3_Comp As System.Data.DataColumn
        Private dcQ3E_Comp As System.Data.DataColumn
        Private dcQ4E_Comp As System.Data.DataColumn
        Private dcQ12E_Comp As System.Data.DataColumn
        Private dcQ18E_Comp As System.Data.DataColumn
        Private dcI_Comp As System.Data.DataColumn
        Private dcI_SalIrpeg As System.Data.DataColumn
        Private dcI_SalIrap As System.Data.DataColumn
        Private dcI_Ac1Irpeg As System.Data.DataColumn
        Private dcI_Ac1Irap As System.Data.DataColumn
        Private dcI_ImpSosAgr As System.Data.DataColumn
        Private dcI_EccVersTS As System.Data.DataColumn
        Private dcI_EccAgrRU As System.Data.DataColumn
        Private dcI_ImpSosQ8 As System.Data.DataColumn
        Private dcI_ImpSosQ9 As System.Data.DataColumn
        Private dcI_ImpSosQ14 As System.Data.DataColumn
        Private dcI_ImpSosIAS As System.Data.DataColumn
        Private dcI_ImpSosQ19_Ires As System.Data.DataColumn
        Private dcI_ImpSosQ20 As System.Data.DataColumn
        Private dcI_ImpSosQ24 As System.Data.DataColumn
        Private dcI_ImpSosQ25c4 As System.Data.DataColumn
        Private dcI_ImpSosQ25c6 As System.Data.DataColumn
        Private dcI_ImpSosQ28 As System.Data.DataColumn
        Private dcI_ImpSosQ37 As System.Data.DataColumn
        Private dcI_ImpSosQ38c2 As System.Data.DataColumn
        Private dcI_ImpSosQ42 As System.Data.DataColumn
        Private dcI_ImpSosQ48Saldo As System.Data.DataColumn
        Private dcI_ImpSosQ48IAcc As System.Data.DataColumn
        Private dcI_ImpSosQ49Saldo As System.Data.DataColumn
        Private dcI_ImpSosQ49IAcc As System.Data.DataColumn
        Private dcI_ImpSosQ52 As System.Data.DataColumn
        Private dcI_ImpSosQ53 As System.Data.DataColumn
        Private dcI_ImpSosQ58IRata As System.Data.DataColumn
        Private dcI_ImpSosQ60IRata As System.Data.DataColumn
        Private dcI_ImpSosQ61IRata As System.Data.DataColumn
        Private dcI_ImpSosQ69Cod1 As System.Data.DataColumn
        Private dcI_ImpSosQ62Saldo As System.Data.DataColumn
        Private dcI_ImpSosQ43Saldo As System.Data.DataColumn
        Private dcI_ImpSosNoleggio As System.Data.DataColumn
        Private dcI_RiconosciQ92IRata As System.Data.DataColumn
        Private dcI_AffrancaQ93IRata As System.Data.DataColumn
        Private dcI_ImpSosT29 As System.Data.DataColumn
        Private dcI_ImpSosT10 As System.Data.DataColumn
        Private dcI_ImpSosT105 As System.Data.DataColumn
        Private dcI_ImpSosQ62IAcc As System.Data.DataColumn
        Private dcI_ImpSosQ43IAcc As System.Data.DataColumn
        Private dcI_EccVersVS As System.Data.DataColumn
        Private dcI_TassPlusvIres As System.Data.DataColumn
        Private dcI_TassPlusvMagg As System.Data.DataColumn
        Private dcI_TassPlusvIntFin As System.Data.DataColumn
        Private dcI_TassPlusvSocConc As System.Data.DataColumn
        Private dcI_TassPlusvAdd As System.Data.DataColumn
        Private dcI_ImpSosT As System.Data.DataColumn
        Private dcI_ImpSosM As System.Data.DataColumn
        Private dcI_ImpSosM4 As System.Data.DataColumn
        Private dcI_ImpSosM5 As System.Data.DataColumn
        Private dcI_ImpSosMSezII As System.Data.DataColumn
        Private dcI_Ac1QuadroM As System.Data.DataColumn
        Private dcI_ImpSosMRataI As System.Data.DataColumn
        Private dcI_TotAdegua As System.Data.DataColumn
        Private dcI_IvaStudi_E As System.Data.DataColumn
        Private dcI_IvaStudi_F As System.Data.DataColumn
        Private dcI_IvaStudi_G As System.Data.DataColumn
        Private dcI_TotStudi As System.Data.DataColumn
        Private dcI_DirCamPrinc As System.Data.DataColumn
        Private dcI_DirCamUniLoc As System.Data.DataColumn
        Private dcI_DirCamTot As System.Data.DataColumn
        Private dcI_ImpostaRM As System.Data.DataColumn
        Private dcI_ImpostaRM_IAcc As System.Data.DataColumn
        Private dcI_TotSal As System.Data.DataColumn
        Private dcI_Ac2Irpeg As System.Data.DataColumn
        Private dcI_Ac2Irap As System.Data.DataColumn
        Private dcI_Ac2QuadroM As System.Data.DataColumn
        Private dcI_Ac2Q48 As System.Data.DataColumn
        Private dcI_Ac2Q49 As System.Data.DataColumn
        Private dcI_Ac2MaggIres As System.Data.DataColumn
        Private dcI_Ac2AddIres As System.Data.DataColumn
        Private dcI_TotAccII As System.Data.DataColumn
        ''' <summary>
        ''' DatPre sits among the I_ fields but, unlike its neighbours, has no plain or I_ partner
        ''' in this list.
        ''' </summary>
        Private dcDatPre As System.Data.DataColumn
        Private dcI_Irpeg_Comp As System.Data.DataColumn
        Private dcI_Irap_Comp As System.Data.DataColumn
        Private dcI_K_Comp As System.Data.DataColumn
        Private dcI_I1_Comp As System.Data.DataColumn
        Private dcI_I2_Comp As System.Data.DataColumn
        Private dcI_M_Comp As System.Data.DataColumn
        Private dcI_Q2S_Comp As System.Data.DataColumn
        Private dcI_Q3S_Comp As System.Data.DataColumn
        Private dcI_Q3BS_Comp As System.Data.DataColumn
        Private dcI_Q4AS_Comp As System.Data.DataColumn
        Private dcI_Q4BS_Comp As System.Data.DataColumn
        Private dcI_Q5S_Comp As System.Data.DataColumn
        Private dcI_Q6AS_Comp As System.Data.DataColumn
        Private dcI_Q6BS_Att_S_Comp As System.Data.DataColumn
        Private dcI_Q6BS_Cre_S_Comp As System.Data.DataColumn
        Private dcI_Q6BS_Alt_S_Comp As System.Data.DataColumn
        Private dcI_Q9S_Comp As System.Data.DataColumn
        Private dcI_Q10S_Comp As System.Data.DataColumn
        Private dcI_Q11AS_Comp As System.Data.DataColumn
        Private dcI_Q11BS_Comp As System.Data.DataColumn
        Private dcI_Q12S_Comp As System.Data.DataColumn
        Private dcI_Q13S_Comp As System.Data.DataColumn
        Private dcI_Q14S_Comp As System.Data.DataColumn
        Private dcI_Q17TerrS_Comp As System.Data.DataColumn
        Private dcI_Q17PartS_Comp As System.Data.DataColumn
        Private dcI_Q18S_Comp As System.Data.DataColumn
        Private dcI_Q20S_Comp As System.Data.DataColumn
        Private dcI_Q23S_Comp As System.Data.DataColumn
        Private dcI_Q23CS_Comp As System.Data.DataColumn
        Private dcI_T_Comp As System.Data.DataColumn
        Private dcI_M1_Comp As System.Data.DataColumn
        Private dcI_M2_Comp As System.Data.DataColumn
        Private dcI_M3_Comp As System.Data.DataColumn
        Private dcI_Q3E_Comp As System.Data.DataColumn
        Private dcI_Q4E_Comp As System.Data.DataColumn
        Private dcI_Q12E_Comp As System.Data.DataColumn
        Private dcI_Q18E_Comp As System.Data.DataColumn
        Private dcI_I_Comp As System.Data.DataColumn
        Private dcDirCamVersSede As System.Data.DataColumn
        Private dcI_DirCamVersSede As System.Data.DataColumn
        Private dcTotIRataT As System.Data.DataColumn
        Private dcI_TotIRataT As System.Data.DataColumn
        Private dcQ20E_Comp As System.Data.DataColumn
        Private dcQ23E_Comp As System.Data.DataColumn
        Private dcQ23CE_Comp As System.Data.DataColumn
        Private dcI_Q20E_Comp As System.Data.DataColumn
        Private dcI_Q23E_Comp As System.Data.DataColumn
        Private dcI_Q23CE_Comp As System.Data.DataColumn
        Private dcDetraInvStartUp As System.Data.DataColumn
        Private dcIntUtiInvStartUp As System.Data.DataColumn
        Private dcI_DetraInvStartUp As System.Data.DataColumn
        Private dcI_IntUtiInvStartUp As System.Data.DataColumn
        Private dcImpSosQ10 As System.Data.DataColumn
        Private dcI_ImpSosQ10 As System.Data.DataColumn
        Private dcM3S_Comp As System.Data.DataColumn
        Private dcQ22S_Ris_Comp As System.Data.DataColumn
        Private dcT2S_Comp As System.Data.DataColumn
        Private dcI_M3S_Comp As System.Data.DataColumn
        Private dcI_T7_Comp As System.Data.DataColumn
        Private dcI_Q22S_Ris_Comp As System.Data.DataColumn
        Private dcI_T2S_Comp As System.Data.DataColumn
        Private dcSalIVAFE As System.Data.DataColumn
        Private dcAc1IVAFE As System.Data.DataColumn
        Private dcSalIVIE As System.Data.DataColumn
        Private dcAc1IVIE As System.Data.DataColumn
        Private dcAc2IVAFE As System.Data.DataColumn
        Private dcAc2IVIE As System.Data.DataColumn
        Private dcI_SalIVAFE As System.Data.DataColumn
        Private dcI_Ac1IVAFE As System.Data.DataColumn
        Private dcI_SalIVIE As System.Data.DataColumn
        Private dcI_Ac1IVIE As System.Data.DataColumn
        Private dcI_Ac2IVAFE As System.Data.DataColumn
        Private dcI_Ac2IVIE As System.Data.DataColumn
        Private dcImpSosT105_2 As System.Data.DataColumn
        Private dcI_ImpSosT105_2 As System.Data.DataColumn
        Private dcTotIRataT_2 As System.Data.DataColumn
        Private dcI_TotIRataT_2 As System.Data.DataColumn
        Private dcImpSosMRataI_2 As System.Data.DataColumn
        Private dcI_ImpSosMRataI_2 As System.Data.DataColumn
        Private dcImpSosQ110 As System.Data.DataColumn
        Private dcI_ImpSosQ110 As System.Data.DataColumn
        Private dcQ102S_Comp As System.Data.DataColumn
        Private dcQ15S_Comp As System.Data.DataColumn
        Private dcI_Q102S_Comp As System.Data.DataColumn
        Private dcI_Q15S_Comp As System.Data.DataColumn
        Private dcQ102E_Comp As System.Data.DataColumn
        Private dcQ15E_Comp As System.Data.DataColumn
        Private dcIVAFEE_Comp As System.Data.DataColumn
        Private dcIVIEE_Comp As System.Data.DataColumn
        Private dcI_Q102E_Comp As System.Data.DataColumn
        Private dcI_Q15E_Comp As System.Data.DataColumn
        Private dcI_IVAFEE_Comp As System.Data.DataColumn
        Private dcI_IVIEE_Comp As System.Data.DataColumn
        Private dcImpSosQ58IIRata As System.Data.DataColumn
        Private dcImpSosQ58IRata_2 As System.Data.DataColumn
        Private dcImpSosQ60IIRata As System.Data.DataColumn
        Private dcImpSosQ60IRata_2 As System.Data.DataColumn
        Private dcImpSosQ61IIRata As System.Data.DataColumn
        Private dcImpSosQ61IRata_2 As System.Data.DataColumn
        Private dcImpSosQ100 As System.Data.DataColumn
        Private dcI_ImpSosQ58IIRata As System.Data.DataColumn
        Private dcI_ImpSosQ58IRata_2 As System.Data.DataColumn
        Private dcI_ImpSosQ60IIRata As System.Data.DataColumn
        Private dcI_ImpSosQ60IRata_2 As System.Data.DataColumn
        Private dcI_ImpSosQ61IIRata As System.Data.DataColumn
        Private dcI_ImpSosQ61IRata_2 As System.Data.DataColumn
        Private dcI_ImpSosQ100 As System.Data.DataColumn
        ''' <summary>
        ''' The three Sys_ fields close the list, and none of them has an I_ counterpart.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

#Region " Costruttori "

        ''' <summary>
        ''' Used by the outer InitClass for a new set. The serialization path uses the other
        ''' constructor instead.
        ''' </summary>
        Friend Sub New()
            ' The name "760_034" must match the literal the outer class uses in InitVars and in
            ' the serialization constructor. Under any other name, Tables("760_034") returns
            ' Nothing and the typed property stays empty.
            MyBase.New("760_034")
            ' The table's InitClass runs before the assignments below, so these values win over
            ' anything InitClass might set on the same properties.
            InitClass()
            ' Keep these values identical in both constructors. A table rebuilt from a schema
            ' gets bridator database, year and program only from the other constructor.
            NomeDatabase = "BNSTUDIO-2023"
            ' YearForDbUnico is a separate literal from the year inside NomeDatabase, so changing
            ' the year means editing both lines here and both lines in the other constructor.
            YearForDbUnico = "2023"
            Schema = ""
            ' OrdineAggiornamento and ProgramNs are plain literals too, with no link to the outer
            ' set or to the schema being read.
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from the given table. Bridator columns and rows are not copied
            ' here, and InitClass is not called. In the serialization constructor, the columns
            ' arrive through the Merge that follows.
            MyBase.New(table.TableName)
            ' These five assignments repeat the parameterless constructor line for line. They are
            ' the only place a table built from a schema gets these settings, since the stored
            ' schema does not supply them.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region

    End Class
#End Region 'fine _760_034DataTable

End Class
