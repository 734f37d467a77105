' Defines a serializable typed DataSet that holds one table named 760_049, and a nested typed
' table class that keeps a field for each of its columns. A new set is built by InitClass, which
' adds a fresh table. A set rebuilt from SerializationInfo instead reads the stored XML schema,
' adds an empty typed table under the same name, merges the schema into it and then binds its
' fields. The set and the table both cache references (dt760_049 and the dc column fields) that go
' stale when the Tables or Columns collections are rebuilt, so InitVars must run after any such
' rebuild, as the deserializing constructor and Clone do.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_049
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the table named 760_049 in Tables, returned by the _760_049 property. It
    ''' is set by InitClass or InitVars, and it is Nothing when a deserialized schema had no such
    ''' table.
    ''' </summary>
    Private dt760_049 As _760_049DataTable

    ''' <summary>
    ''' Builds an empty set: the base constructor runs first, then InitClass names the set and adds
    ''' a new table instance.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set during deserialization. When the info carries an XmlSchema string, the
    ''' tables come from that schema; otherwise InitClass lays out the set as if it were new.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue raises a SerializationException if the info has no XmlSchema entry at all; an
        ' entry that is present but holds Nothing selects the InitClass branch below.
        Dim SchemaXml As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (SchemaXml) Is Nothing) Then
            Dim tempDataSet As New DataSet()
            ' Only the schema is read here, so the temporary set has columns and constraints but
            ' no rows.
            tempDataSet.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(SchemaXml)))
            ' The typed table is added only when the schema names 760_049. If it does not, no
            ' table is added here, and InitVars later leaves dt760_049 as Nothing.
            If (Not (tempDataSet.Tables("760_049")) Is Nothing) Then
                ' The table constructor used here copies only the name, so this adds an empty
                ' typed table. It is added before the Merge so that Merge finds an existing table
                ' of that name and adds the missing columns to the typed instance, instead of
                ' creating a plain DataTable.
                Tables.Add(New _760_049DataTable(tempDataSet.Tables("760_049")))
            End If
            ' The set name and the constraint flag are copied from the stored schema, because this
            ' branch never calls InitClass.
            Me.DataSetName = tempDataSet.DataSetName
            Me.EnforceConstraints = tempDataSet.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add every column that is in the schema but
            ' absent from the empty typed table; preserveChanges is False.
            Me.Merge(tempDataSet, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: before it, the typed table has no columns, and every column
            ' field would bind to Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches, after InitVars or InitClass, so the stored rows are loaded into
        ' tables whose columns already exist.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_049 by looking the table up by name in Tables, then lets the table rebind its
    ''' own column fields. CType on a missing table yields Nothing, and the Nothing check skips the
    ''' inner call. If a table named 760_049 exists but is not a _760_049DataTable, the CType raises
    ''' an InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_049 = CType(Tables("760_049"), _760_049DataTable)
        If (Not (dt760_049) Is Nothing) Then
            dt760_049.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Lays out a new set: it names the set, adds one new typed table and keeps dt760_049 pointing
    ''' at that same instance, so this path needs no InitVars call.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_049"
        ' Only a freshly built set starts with constraints enforced. A deserialized set takes this
        ' flag from bridator stored schema.
        Me.EnforceConstraints = True
        dt760_049 = New _760_049DataTable()
        Tables.Add(dt760_049)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of DataSet's property-based serialization;
    ''' the deserializing constructor rebuilds the tables from the XmlSchema entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; this set defines no relations of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in collection order and returns the first table whose runtime type equals
    ''' objtype exactly, cast to DataTableBase; a base or derived type does not match. For example,
    ''' GetType(_760_049DataTable) finds the table added by InitClass, while GetType(DataTableBase)
    ''' returns Nothing. Nothing is also returned for an empty collection and for a Nothing
    ''' argument, since Object.Equals of a Type with Nothing is False.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim currentTab As DataTable
        For Each currentTab In Tables
            If Object.Equals(currentTab.GetType(), objtype) Then
                ' A matched table whose type does not derive from DataTableBase would make this
                ' CType raise an InvalidCastException.
                Return CType(currentTab, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without a lookup, so it reflects Tables only as of the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_049() As _760_049DataTable
        Get
            Return dt760_049
        End Get
    End Property

    ''' <summary>
    ''' The cast requires MyBase.Clone to return a ds760_049; otherwise it raises an
    ''' InvalidCastException. The copy's dt760_049 field is not guaranteed to reference the table in
    ''' the copy's own Tables, so InitVars rebinds it, and the column fields, by name before the
    ''' copy is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_049 = CType(MyBase.Clone, ds760_049)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Partial Class _760_049DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches the column whose name is the field name without the dc prefix. They
        ''' are assigned in InitVars, so each one is Nothing before that call and stays Nothing for
        ''' a name the table lacks.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        Private dcChiavePadre As DataColumn

        Private dcChiaveCustom As DataColumn

        Private dcCalc_Q As DataColumn

        Private dcBarRiep As DataColumn

        Private dcCodFisFunz As DataColumn

        Private dcIK1 As DataColumn

        Private dcIK2 As DataColumn

        Private dcIK3 As DataColumn

        Private dcIK4Ric As DataColumn

        Private dcIK4Appr As DataColumn

        Private dcIK4Contr As DataColumn

        Private dcIK4 As DataColumn

        Private dcIK5 As DataColumn

        Private dcIK6 As DataColumn

        Private dcIK7 As DataColumn

        Private dcIK8 As DataColumn

        Private dcIK9 As DataColumn

        Private dcIK10 As DataColumn

        Private dcCalcIK11 As DataColumn

        Private dcIK11 As DataColumn

        Private dcIK12 As DataColumn

        Private dcIK13 As DataColumn

        Private dcIK14 As DataColumn

        Private dcIK15 As DataColumn

        Private dcIK16 As DataColumn

        Private dcIK17 As DataColumn

        Private dcIK18 As DataColumn

        Private dcIK19c2 As DataColumn

        Private dcIK19c3 As DataColumn

        Private dcIK20Ric As DataColumn

        Private dcIK20Ass As DataColumn

        Private dcIK20Appr As DataColumn

        Private dcIK20Contr As DataColumn

        Private dcIK20 As DataColumn

        Private dcIK21 As DataColumn

        Private dcIK22 As DataColumn

        Private dcIK23 As DataColumn

        Private dcIK24Ass As DataColumn

        Private dcIK24Appr As DataColumn

        Private dcIK24Contr As DataColumn

        Private dcIK24 As DataColumn

        Private dcIK25 As DataColumn

        Private dcOneriFinPrec As DataColumn

        Private dcSaldoIrapPrec As DataColumn

        Private dcOneriFinPrecBis As DataColumn

        Private dcCostiPrec As DataColumn

        Private dcCostiPrecBis As DataColumn

        Private dcIR20 As DataColumn

        Private dcIR21 As DataColumn

        Private dcIR22c3 As DataColumn

        Private dcIR22c4 As DataColumn

        Private dcIR24Flag As DataColumn

        Private dcIR23Man As DataColumn

        Private dcIR23 As DataColumn

        Private dcIR24 As DataColumn

        Private dcIR25 As DataColumn

        Private dcDiffZFU As DataColumn

        Private dcCreRivAttiRec As DataColumn

        Private dcIAccDovIR As DataColumn

        Private dcIAccVerIR As DataColumn

        Private dcIIAccDovIR As DataColumn

        Private dcIIAccVerIR As DataColumn

        Private dcIR26 As DataColumn

        Private dcCodReg As DataColumn

        Private dcRegione As DataColumn

        Private dcIrapDaVers As DataColumn

        Private dcIR27 As DataColumn

        Private dcIR28c1 As DataColumn

        Private dcIR28c2EccZFU As DataColumn

        Private dcIR28 As DataColumn

        Private dcIR29 As DataColumn

        Private dcIR30 As DataColumn

        Private dcIR31 As DataColumn

        Private dcIS33Opzione As DataColumn

        Private dcIS33Revoca As DataColumn

        Private dcIS34Opzione As DataColumn

        Private dcIS34Revoca As DataColumn

        Private dcIS36Sez1 As DataColumn

        Private dcIS36Cod1 As DataColumn

        Private dcIS36Sez2 As DataColumn

        Private dcIS36Cod2 As DataColumn

        Private dcIS36Sez3 As DataColumn

        Private dcIS36Cod3 As DataColumn

        Private dcIS36Sez4 As DataColumn

        Private dcIS36Cod4 As DataColumn

        Private dcIS36Sez5 As DataColumn

        Private dcIS36Cod5 As DataColumn

        Private dcIR22_Ist As DataColumn

        Private dcIR23_Ist As DataColumn

        Private dcIR24_Ist As DataColumn

        Private dcIR26_Ist As DataColumn

        Private dcIR27_Ist As DataColumn

        Private dcIR28_Ist As DataColumn

        Private dcAltRegImposta As DataColumn

        Private dcAltRegTotImpo As DataColumn

        Private dcAltRegAccoRid As DataColumn

        Private dcTotAgevZFU As DataColumn

        Private dcTotAgAccZFU As DataColumn

        Private dcIS89CompNeg As DataColumn

        Private dcIS90ValProd As DataColumn

        Private dcIS90PlusvEscl As DataColumn

        Private dcIK20Residuo As DataColumn

        Private dcIK24Residuo As DataColumn

        Private dcIS90AgevAnniPrec As DataColumn

        Private dcIS97Totalec1 As DataColumn

        Private dcIS97Totalec2 As DataColumn

        Private dcIS97Totalec2_01 As DataColumn

        Private dcIS97Totalec2_02 As DataColumn

        Private dcIS97Totalec2_03 As DataColumn

        Private dcIS97Totalec2_04 As DataColumn

        Private dcIS97Totalec2_05 As DataColumn

        Private dcIS97Totalec2_06 As DataColumn

        Private dcIS97Totalec2_07 As DataColumn

        Private dcIS97Totalec2_08 As DataColumn

        Private dcIS97Totalec2_09 As DataColumn

        Private dcIS97Totalec2_10 As DataColumn

        Private dcIS97Totalec2_11 As DataColumn

        Private dcIS97Totalec2_12 As DataColumn

        Private dcIS97Totalec2_13 As DataColumn

        Private dcIS97Totalec2_14 As DataColumn

        Private dcIS97Totalec2_15 As DataColumn

        Private dcIS97Totalec2_16 As DataColumn

        Private dcIS97Totalec2_17 As DataColumn

        Private dcIS97Totalec2_18 As DataColumn

        Private dcIS97Totalec2_19 As DataColumn

        Private dcIS97Totalec2_20 As DataColumn

        Private dcIS97Totalec2_21 As DataColumn

        Private dcUtiCreIrap As DataColumn

        Private dcModCompInt As DataColumn

        Private dcIS90RecTassPlusv As DataColumn

        Private dcNumModIS201 As DataColumn

        Private dcNumModIS202 As DataColumn

        Private dcTotImpSpetUlt As DataColumn

        Private dcNumRighiProg As DataColumn

        Private dcNumRighiUlt As DataColumn

        Private dcTipoAiuto As DataColumn

        Private dcCodAiuto As DataColumn

        Private dcCodRegBase As DataColumn

        Private dcQuadro As DataColumn

        Private dcTipoNorma As DataColumn

        Private dcAnno As DataColumn

        Private dcNumero As DataColumn

        Private dcArticolo As DataColumn

        Private dcEstensione As DataColumn

        Private dcComma_Num As DataColumn

        Private dcComma_Est As DataColumn

        Private dcComma_Let As DataColumn

        Private dcCodCar As DataColumn

        Private dcCodForGiu As DataColumn

        Private dcDimImpresa As DataColumn

        Private dcCodAtt As DataColumn

        Private dcSettore As DataColumn

        Private dcTipoSIEG As DataColumn

        Private dcImporto As DataColumn

        Private dcDataIni As DataColumn

        Private dcDataFin As DataColumn

        Private dcCodRegProg As DataColumn

        Private dcCodCom As DataColumn

        Private dcTipologiaCosti As DataColumn

        Private dcCostiAgev As DataColumn

        Private dcIntAiuto As DataColumn

        Private dcImpAiutoSpet As DataColumn

        Private dcParIva1 As DataColumn

        Private dcParIva2 As DataColumn

        Private dcParIva3 As DataColumn

        Private dcParIva4 As DataColumn

        Private dcParIva5 As DataColumn

        Private dcParIva6 As DataColumn

        Private dcNumRighi1UltUnica As DataColumn

        Private dcAliCampione As DataColumn

        Private dcImpCampione As DataColumn

        Private dcImpCampioneUlt As DataColumn

        Private dcTotAbbattimento As DataColumn

        Private dcTotImpCampione As DataColumn

        Private dcNumModIS210 As DataColumn

        Private dcNumRighi1UltIS210 As DataColumn

        Private dcIS90ValProdEsclDoc As DataColumn

        Private dcIS90PlusvEsclDoc As DataColumn

        Private dcNumModIS211 As DataColumn

        Private dcCodAliCampione As DataColumn

        Private dcProdEuroCampione As DataColumn

        Private dcProdFranchiCampione As DataColumn

        Private dcNumRighi1UltIS211 As DataColumn

        Private dcRipEuroCampione As DataColumn

        Private dcRipFranchiCampione As DataColumn

        Private dcIS220Residuo As DataColumn

        Private dcCredImpAllogSoc As DataColumn

        Private dcCredRipAllogSoc As DataColumn

        Private dcNumModIS231 As DataColumn

        Private dcAmmCompVerCOVID As DataColumn

        Private dcNumRifTransf As DataColumn

        Private dcAmmCompCOVID_RIP231 As DataColumn

        Private dcTotImpDebVersF24 As DataColumn

        Private dcTotImpDebVersTes As DataColumn

        Private dcNumModIS240 As DataColumn

        Private dcNumRighiMeccFront As DataColumn

        Private dcIK19PatentBox As DataColumn

        Private dcAssImpUnica As DataColumn

        Private dcSys_NumArc As DataColumn

        Private dcSys_Identity As DataColumn

        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the table named 760_049 for a brand-new set. InitClass runs right after the base
        ''' constructor and before the properties below are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_049")
            InitClass()

            ' These five assignments are repeated verbatim in the constructor that takes a
            ' DataTable, which is the one a deserialized set uses. A change to the database name,
            ' the year or any other value here must be made in both places, or new and
            ' deserialized tables will differ.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used when a set is rebuilt from a stored schema. It takes only the TableName of the
        ''' given table, not its columns, rows or constraints, and it does not call InitClass. The
        ''' columns arrive afterwards through DataSet.Merge, and the column fields stay Nothing
        ''' until InitVars runs. Passing Nothing raises a NullReferenceException on the TableName
        ''' access.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds every column field by name. The DataColumnCollection indexer returns Nothing for
        ''' an unknown name, so a column missing from the schema leaves bridator field Nothing instead of
        ''' failing here. A renamed column must be changed both here and where the column is
        ''' created.
        ''' </summary>
        Friend Sub InitVars()
            ' The assignments are independent of each other, so their order carries no meaning.
            ' The set reaches this method through its own InitVars after the Merge in the
            ' deserializing constructor and again from Clone, each time after the column layout is
            ' final.
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadre = Columns("ChiavePadre")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcCalc_Q = Columns("Calc_Q")
            Me.dcBarRiep = Columns("BarRiep")
            Me.dcCodFisFunz = Columns("CodFisFunz")
            Me.dcIK1 = Columns("IK1")
            Me.dcIK2 = Columns("IK2")
            Me.dcIK3 = Columns("IK3")
            Me.dcIK4Ric = Columns("IK4Ric")
            Me.dcIK4Appr = Columns("IK4Appr")
            Me.dcIK4Contr = Columns("IK4Contr")
            Me.dcIK4 = Columns("IK4")
            Me.dcIK5 = Columns("IK5")
            Me.dcIK6 = Columns("IK6")
            Me.dcIK7 = Columns("IK7")
            Me.dcIK8 = Columns("IK8")
            Me.dcIK9 = Columns("IK9")
            Me.dcIK10 = Columns("IK10")
            Me.dcCalcIK11 = Columns("CalcIK11")
            Me.dcIK11 = Columns("IK11")
            Me.dcIK12 = Columns("IK12")
            Me.dcIK13 = Columns("IK13")
            Me.dcIK14 = Columns("IK14")
            Me.dcIK15 = Columns("IK15")
            Me.dcIK16 = Columns("IK16")
            Me.dcIK17 = Columns("IK17")
            Me.dcIK18 = Columns("IK18")
            Me.dcIK19c2 = Columns("IK19c2")
            Me.dcIK19c3 = Columns("IK19c3")
            Me.dcIK20Ric = Columns("IK20Ric")
            Me.dcIK20Ass = Columns("IK20Ass")
            Me.dcIK20Appr = Columns("IK20Appr")
            Me.dcIK20Contr = Columns("IK20Contr")
            Me.dcIK20 = Columns("IK20")
            Me.dcIK21 = Columns("IK21")
            Me.dcIK22 = Columns("IK22")
            Me.dcIK23 = Columns("IK23")
            Me.dcIK24Ass = Columns("IK24Ass")
            Me.dcIK24Appr = Columns("IK24Appr")
            Me.dcIK24Contr = Columns("IK24Contr")
            Me.dcIK24 = Columns("IK24")
            Me.dcIK25 = Columns("IK25")
            Me.dcOneriFinPrec = Columns("OneriFinPrec")
            Me.dcSaldoIrapPrec = Columns("SaldoIrapPrec")
            Me.dcOneriFinPrecBis = Columns("OneriFinPrecBis")
            Me.dcCostiPrec = Columns("CostiPrec")
            Me.dcCostiPrecBis = Columns("CostiPrecBis")
            Me.dcIR20 = Columns("IR20")
            Me.dcIR21 = Columns("IR21")
            Me.dcIR22c3 = Columns("IR22c3")
            Me.dcIR22c4 = Columns("IR22c4")
            Me.dcIR24Flag = Columns("IR24Flag")
            Me.dcIR23Man = Columns("IR23Man")
            Me.dcIR23 = Columns("IR23")
            Me.dcIR24 = Columns("IR24")
            Me.dcIR25 = Columns("IR25")
            Me.dcDiffZFU = Columns("DiffZFU")
            Me.dcCreRivAttiRec = Columns("CreRivAttiRec")
            Me.dcIAccDovIR = Columns("IAccDovIR")
            Me.dcIAccVerIR = Columns("IAccVerIR")
            Me.dcIIAccDovIR = Columns("IIAccDovIR")
            Me.dcIIAccVerIR = Columns("IIAccVerIR")
            Me.dcIR26 = Columns("IR26")
            Me.dcCodReg = Columns("CodReg")
            Me.dcRegione = Columns("Regione")
            Me.dcIrapDaVers = Columns("IrapDaVers")
            Me.dcIR27 = Columns("IR27")
            Me.dcIR28c1 = Columns("IR28c1")
            Me.dcIR28c2EccZFU = Columns("IR28c2EccZFU")
            Me.dcIR28 = Columns("IR28")
            Me.dcIR29 = Columns("IR29")
            Me.dcIR30 = Columns("IR30")
            Me.dcIR31 = Columns("IR31")
            Me.dcIS33Opzione = Columns("IS33Opzione")
            Me.dcIS33Revoca = Columns("IS33Revoca")
            Me.dcIS34Opzione = Columns("IS34Opzione")
            Me.dcIS34Revoca = Columns("IS34Revoca")
            Me.dcIS36Sez1 = Columns("IS36Sez1")
            Me.dcIS36Cod1 = Columns("IS36Cod1")
            Me.dcIS36Sez2 = Columns("IS36Sez2")
            Me.dcIS36Cod2 = Columns("IS36Cod2")
            Me.dcIS36Sez3 = Columns("IS36Sez3")
            Me.dcIS36Cod3 = Columns("IS36Cod3")
            Me.dcIS36Sez4 = Columns("IS36Sez4")
            Me.dcIS36Cod4 = Columns("IS36Cod4")
            Me.dcIS36Sez5 = Columns("IS36Sez5")
            Me.dcIS36Cod5 = Columns("IS36Cod5")
            Me.dcIR22_Ist = Columns("IR22_Ist")
            Me.dcIR23_Ist = Columns("IR23_Ist")
            Me.dcIR24_Ist = Columns("IR24_Ist")
            Me.dcIR26_Ist = Columns("IR26_Ist")
            Me.dcIR27_Ist = Columns("IR27_Ist")
            Me.dcIR28_Ist = Columns("IR28_Ist")
            Me.dcAltRegImposta = Columns("AltRegImposta")
            Me.dcAltRegTotImpo = Columns("AltRegTotImpo")
            Me.dcAltRegAccoRid = Columns("AltRegAccoRid")
            Me.dcTotAgevZFU = Columns("TotAgevZFU")
            Me.dcTotAgAccZFU = Columns("TotAgAccZFU")
            Me.dcIS89CompNeg = Columns("IS89CompNeg")
            Me.dcIS90ValProd = Columns("IS90ValProd")
            Me.dcIS90PlusvEscl = Columns("IS90PlusvEscl")
            Me.dcIK20Residuo = Columns("IK20Residuo")
            Me.dcIK24Residuo = Columns("IK24Residuo")
            Me.dcIS90AgevAnniPrec = Columns("IS90AgevAnniPrec")
            Me.dcIS97Totalec1 = Columns("IS97Totalec1")
            Me.dcIS97Totalec2 = Columns("IS97Totalec2")
            Me.dcIS97Totalec2_01 = Columns("IS97Totalec2_01")
            Me.dcIS97Totalec2_02 = Columns("IS97Totalec2_02")
            Me.dcIS97Totalec2_03 = Columns("IS97Totalec2_03")
            Me.dcIS97Totalec2_04 = Columns("IS97Totalec2_04")
            Me.dcIS97Totalec2_05 = Columns("IS97Totalec2_05")
            Me.dcIS97Totalec2_06 = Columns("IS97Totalec2_06")
            Me.dcIS97Totalec2_07 = Columns("IS97Totalec2_07")
            Me.dcIS97Totalec2_08 = Columns("IS97Totalec2_08")
            Me.dcIS97Totalec2_09 = Columns("IS97Totalec2_09")
            Me.dcIS97Totalec2_10 = Columns("IS97Totalec2_10")
            Me.dcIS97Totalec2_11 = Columns("IS97Totalec2_11")
            Me.dcIS97Totalec2_12 = Columns("IS97Totalec2_12")
            Me.dcIS97Totalec2_13 = Columns("IS97Totalec2_13")
            Me.dcIS97Totalec2_14 = Columns("IS97Totalec2_14")
            Me.dcIS97Totalec2_15 = Columns("IS97Totalec2_15")
            Me.dcIS97Totalec2_16 = Columns("IS97Totalec2_16")
            Me.dcIS97Totalec2_17 = Columns("IS97Totalec2_17")
            Me.dcIS97Totalec2_18 = Columns("IS97Totalec2_18")
            Me.dcIS97Totalec2_19 = Columns("IS97Totalec2_19")
            Me.dcIS97Totalec2_20 = Columns("IS97Totalec2_20")
            Me.dcIS97Totalec2_21 = Columns("IS97Totalec2_21")
            Me.dcUtiCreIrap = Columns("UtiCreIrap")
            Me.dcModCompInt = Columns("ModCompInt")
            Me.dcIS90RecTassPlusv = Columns("IS90RecTassPlusv")
            Me.dcNumModIS201 = Columns("NumModIS201")
            Me.dcNumModIS202 = Columns("NumModIS202")
            Me.dcTotImpSpetUlt = Columns("TotImpSpetUlt")
            Me.dcNumRighiProg = Columns("NumRighiProg")
            Me.dcNumRighiUlt = Columns("NumRighiUlt")
            Me.dcTipoAiuto = Columns("TipoAiuto")
            Me.dcCodAiuto = Columns("CodAiuto")
            Me.dcCodRegBase = Columns("CodRegBase")
            Me.dcQuadro = Columns("Quadro")
            Me.dcTipoNorma = Columns("TipoNorma")
            Me.dcAnno = Columns("Anno")
            Me.dcNumero = Columns("Numero")
            Me.dcArticolo = Columns("Articolo")
            Me.dcEstensione = Columns("Estensione")
            Me.dcComma_Num = Columns("Comma_Num")
            Me.dcComma_Est = Columns("Comma_Est")
            Me.dcComma_Let = Columns("Comma_Let")
            Me.dcCodCar = Columns("CodCar")
            Me.dcCodForGiu = Columns("CodForGiu")
            Me.dcDimImpresa = Columns("DimImpresa")
            Me.dcCodAtt = Columns("CodAtt")
            Me.dcSettore = Columns("Settore")
            Me.dcTipoSIEG = Columns("TipoSIEG")
            Me.dcImporto = Columns("Importo")
            Me.dcDataIni = Columns("DataIni")
            Me.dcDataFin = Columns("DataFin")
            Me.dcCodRegProg = Columns("CodRegProg")
            Me.dcCodCom = Columns("CodCom")
            Me.dcTipologiaCosti = Columns("TipologiaCosti")
            Me.dcCostiAgev = Columns("CostiAgev")
            Me.dcIntAiuto = Columns("IntAiuto")
            Me.dcImpAiutoSpet = Columns("ImpAiutoSpet")
            Me.dcParIva1 = Columns("ParIva1")
            Me.dcParIva2 = Columns("ParIva2")
            Me.dcParIva3 = Columns("ParIva3")
            Me.dcParIva4 = Columns("ParIva4")
            Me.dcParIva5 = Columns("ParIva5")
            Me.dcParIva6 = Columns("ParIva6")
            Me.dcNumRighi1UltUnica = Columns("NumRighi1UltUnica")
            Me.dcAliCampione = Columns("AliCampione")
            Me.dcImpCampione = Columns("ImpCampione")
            Me.dcImpCampioneUlt = Columns("ImpCampioneUlt")
            Me.dcTotAbbattimento = Columns("TotAbbattimento")
            Me.dcTotImpCampione = Columns("TotImpCampione")
            Me.dcNumModIS210 = Columns("NumModIS210")
            Me.dcNumRighi1UltIS210 = Columns("NumRighi1UltIS210")
            Me.dcIS90ValProdEsclDoc = Columns("IS90ValProdEsclDoc")
            Me.dcIS90PlusvEsclDoc = Columns("IS90PlusvEsclDoc")
            Me.dcNumModIS211 = Columns("NumModIS211")
            Me.dcCodAliCampione = Columns("CodAliCampione")
            Me.dcProdEuroCampione = Columns("ProdEuroCampione")
            Me.dcProdFranchiCampione = Columns("ProdFranchiCampione")
            Me.dcNumRighi1UltIS211 = Columns("NumRighi1UltIS211")
            Me.dcRipEuroCampione = Columns("RipEuroCampione")
            Me.dcRipFranchiCampione = Columns("RipFranchiCampione")
            Me.dcIS220Residuo = Columns("IS220Residuo")
            Me.dcCredImpAllogSoc = Columns("CredImpAllogSoc")
            Me.dcCredRipAllogSoc = Columns("CredRipAllogSoc")
            Me.dcNumModIS231 = Columns("NumModIS231")
            Me.dcAmmCompVerCOVID = Columns("AmmCompVerCOVID")
            Me.dcNumRifTransf = Columns("NumRifTransf")
            Me.dcAmmCompCOVID_RIP231 = Columns("AmmCompCOVID_RIP231")
            Me.dcTotImpDebVersF24 = Columns("TotImpDebVersF24")
            Me.dcTotImpDebVersTes = Columns("TotImpDebVersTes")
            Me.dcNumModIS240 = Columns("NumModIS240")
            Me.dcNumRighiMeccFront = Columns("NumRighiMeccFront")
            Me.dcIK19PatentBox = Columns("IK19PatentBox")
            Me.dcAssImpUnica = Columns("AssImpUnica")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

    End Class

End Class
