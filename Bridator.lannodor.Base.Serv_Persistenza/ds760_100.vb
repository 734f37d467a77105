' Builds a typed DataSet with one typed table named 760_100, either fresh through InitClass or
' from a serialized schema and its data. Both construction paths leave the dt760_100 field
' pointing at the table held in Tables, and the _760_100 property returns that field. InitVars
' re-reads the field and must run after any step that replaces the table, as the deserialization
' constructor and Clone do. The nested table type declares the column reference fields and sets
' the same storage settings in both of its constructors. GetTabellaByType finds a table by its
' exact runtime type.
Imports System.Xml
Imports System.IO
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''Dataset    
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Partial Public Class ds760_100
    Inherits DataSetBase
#Region " Enumerazioni "

#End Region

#Region " Costanti "

#End Region

#Region " Variabili "

    ''' <summary>
    ''' Cached reference to the typed table in Tables, returned by the _760_100 property. It is set
    ''' by InitClass or InitVars and stays Nothing when a deserialized schema has no 760_100 table.
    ''' </summary>
    Private dt760_100 As _760_100DataTable

#End Region

#Region " Eventi "

#End Region

#Region " Creazione"

  ''' <summary>
  ''' Parameterless path: after the base constructor, InitClass creates the single typed table, so a
  ''' new instance always has _760_100 set and no rows.
  ''' </summary>
  Public Sub New()
    MyBase.New()
        InitClass()
    End Sub


    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema from the XmlSchema entry first, so that
    ''' GetSerializationData at the end has the typed table and its columns ready to receive the
    ''' rows.
    ''' </summary>
    Protected Sub New(ByVal Info As SerializationInfo, ByVal Context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when the XmlSchema entry is
        ' absent. A stored Nothing passes through CStr as Nothing and sends control to the
        ' InitClass branch.
        Dim strSchema As String = CStr(Info.GetValue("XmlSchema", GetType(System.String)))
      If (strSchema IsNot Nothing) Then
          ' The temporary DataSet gets the schema only: ReadXmlSchema loads tables, columns and
          ' constraints but no rows.
          Dim ds As DataSet = New DataSet
          ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

          ' If the schema has no 760_100 table, nothing typed is added. The Merge below then
          ' brings in any other tables as plain DataTables, and InitVars leaves dt760_100 as
          ' Nothing.
          If (Not (ds.Tables("760_100") Is Nothing)) Then
              ' The New(DataTable) constructor copies only the table name, not bridator columns. The
              ' typed table must be in Tables before the Merge below, so the merge adds the
              ' columns to this instance instead of creating a plain DataTable.
              Tables.Add(New _760_100DataTable(ds.Tables("760_100")))
          End If
        ' The name and the constraint setting come from the serialized schema, not from the
        ' defaults InitClass would set, so a round trip keeps whatever the sender had.
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' With preserveChanges False, incoming values win. MissingSchemaAction.Add adds every
        ' column and table this instance lacks. The source holds no rows, so in practice this
        ' copies schema, filling the empty typed table with the serialized columns.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' Needed because this branch never runs InitClass: without it dt760_100 would stay Nothing
        ' even though Tables holds the typed table.
        Me.InitVars()
        Else
          ' No schema was stored, so the instance is built exactly as the parameterless
          ' constructor builds it.
          InitClass()
      End If
        ' Runs in both branches. The DataSet base method reads the serialized contents from Info
        ' into the tables prepared above, so the schema must already be in place at this point.
        GetSerializationData(Info, Context)
    End Sub


    ''' <summary>
    ''' Re-points dt760_100 at whatever table named 760_100 is currently in Tables, then lets that
    ''' table refresh its own state. Call it after Merge, Clone or any step that replaces tables;
    ''' otherwise the property can return a table that is no longer part of this DataSet.
    ''' </summary>
    Friend Sub InitVars()        
        ' The table found under 760_100 must be a _760_100DataTable, or CType throws
        ' InvalidCastException. A missing table yields Nothing, because the name lookup returns
        ' Nothing.
        Me.dt760_100 = CType(Me.Tables("760_100"), _760_100DataTable)
      ' The table-level InitVars is called only when the table exists, so a schema without 760_100
      ' leaves the DataSet usable, but with a Nothing property.
      If (Not (Me.dt760_100) Is Nothing) Then
        Me.dt760_100.InitVars()
      End If
    End Sub


    ''' <summary>
    ''' Fresh setup used by the parameterless constructor and by the deserialization fallback: it
    ''' sets the default name and constraints, then creates and adds the one typed table.
    ''' </summary>
    Private Sub InitClass()        
        Me.DataSetName = "ds760_100"
        ' True means constraints are checked as rows change. The deserialization path overrides
        ' this with the serialized value.
        Me.EnforceConstraints = True
        '
        Me.dt760_100 = New _760_100DataTable()
        ' Adding the same instance that dt760_100 holds keeps the field and the Tables entry in
        ' step, so no InitVars call is needed on this path.
        Me.Tables.Add(dt760_100)

    End Sub

    ''' <summary>
    ''' Inizializza lo stato delle tabelle
    ''' </summary>
    ''' <returns>True se le tabelle sono inizializzate</returns>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Always False, so design-time serialization of the DataSet does not write out the Tables
        ' collection. The tables are rebuilt by InitClass instead.
        Return False
    End Function

    ''' <summary>
    ''' Indica se Serializare le Relazioni
    ''' </summary>
    ''' <returns>Falso</returns>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Always False, matching ShouldSerializeTables. No relations are declared in this DataSet.
        Return False
    End Function

    ''' <summary>
    ''' Ritona la datatable dell'oggetto type
    ''' </summary>
    ''' <param name="objtype">Type della tabella</param>
    ''' <returns>DataTable dell'objtype</returns>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        ' Linear scan over Tables in collection order. The first table whose runtime type matches
        ' is returned.
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' Exact type equality: a table whose class derives from objtype does not match.
            ' Passing Nothing matches no table, so the result is Nothing. For example,
            ' GetTabellaByType(GetType(_760_100DataTable)) returns the 760_100 table when
            ' InitClass or a matching schema created it.
            If Object.Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next
        ' Reached when Tables is empty or no table has exactly the requested type.
        Return Nothing
    End Function

#End Region

#Region " Proprieta' "


    ''' <summary>
    ''' Returns the cached field rather than looking up Tables by name, so it reflects the last
    ''' InitClass or InitVars. It is Nothing after deserializing a schema that lacks 760_100.
    ''' </summary>
    Public ReadOnly Property _760_100() As _760_100DataTable
        Get
            Return Me.dt760_100
        End Get
    End Property

#End Region

    ''' <summary>
    ''' Ritorna un clone del dataset
    ''' </summary>
    ''' <returns>Dataset clonato</returns>
    Public Overrides Function Clone() As System.Data.DataSet
        ' DirectCast expects MyBase.Clone to return an instance of ds760_100. Any other runtime
        ' type throws InvalidCastException instead of returning Nothing.
        Dim cln = DirectCast(MyBase.Clone, ds760_100)
        ' The clone's tables are built by the base clone, not assigned through this class.
        ' InitVars re-reads dt760_100 from the clone's own Tables, so cln._760_100 refers to the
        ' clone's table and not to this instance's.
        cln.InitVars()
        Return cln
    End Function
  
#Region " Tabella "

  ''' <summary>
  '''Table 760_100    
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough> _
  Partial Public Class _760_100DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Variabili "
    ''' <summary>
    ''' One cached DataColumn reference per column of the table. The two constructors of this class
    ''' assign none of these fields, so code reading them must not run before they are set, or it
    ''' will see Nothing.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalcRedd As DataColumn
    Private dcCalcCNM As DataColumn
    Private dcCalcIRAP As DataColumn
    Private dcNumS_Base As DataColumn
    Private dcNumS_O As DataColumn
    Private dcNumS_F As DataColumn
    Private dcNumS_A As DataColumn
    Private dcNumS_B As DataColumn
    Private dcNumS_H As DataColumn
    Private dcNumS_H1 As DataColumn
    Private dcNumS_H2 As DataColumn
    Private dcNumS_L As DataColumn
    Private dcNumS_L1 As DataColumn
    Private dcNumS_L2 As DataColumn
    Private dcNumS_L4 As DataColumn
    Private dcNumS_T As DataColumn
    Private dcNumS_T3 As DataColumn
    Private dcNumS_T7 As DataColumn
    Private dcNumS_T8 As DataColumn
    Private dcNumS_S As DataColumn
    Private dcNumS_CFC As DataColumn
    Private dcNumS_Energia As DataColumn
    Private dcNumS_SocAgr As DataColumn
    Private dcNumS_Coll As DataColumn
    Private dcNumS_Abruzzo As DataColumn
    Private dcNumS_S108 As DataColumn
    Private dcNumS_S109 As DataColumn
    Private dcNumS_S110 As DataColumn
    Private dcNumS_S111 As DataColumn
    Private dcNumS_S113 As DataColumn
    Private dcNumS_S113F As DataColumn
    Private dcNumS_S113FAgg As DataColumn
    Private dcNumS_S113CN As DataColumn
    Private dcNumS_S150 As DataColumn
    Private dcNumS_S153 As DataColumn
    Private dcNumS_S156 As DataColumn
    Private dcNumS_S160 As DataColumn
    Private dcNumS_S163 As DataColumn
    Private dcNumS_S171 As DataColumn
    Private dcNumS_S177 As DataColumn
    Private dcNumS_I As DataColumn
    Private dcNumS_I1 As DataColumn
    Private dcNumS_I2 As DataColumn
    Private dcNumS_M As DataColumn
    Private dcNumS_MSezIII As DataColumn
    Private dcNumS_Q As DataColumn
    Private dcNumS_QSezIII As DataColumn
    Private dcNumS_QSezVIB As DataColumn
    Private dcNumS_QRigo36 As DataColumn
    Private dcNumS_QRigo38 As DataColumn
    Private dcNumS_QAltE As DataColumn
    Private dcNumS_QRigo58 As DataColumn
    Private dcNumS_QRigo60 As DataColumn
    Private dcNumS_QRigo67 As DataColumn
    Private dcNumS_QSezXXV As DataColumn
    Private dcNumS_V As DataColumn
    Private dcNumS_VSezI As DataColumn
    Private dcNumS_VSezII As DataColumn
    Private dcNumS_J As DataColumn
    Private dcNumS_OP As DataColumn
    Private dcNumS_JSezI As DataColumn
    Private dcNumS_OPSezI As DataColumn
    Private dcNumS_OPSezII As DataColumn
    Private dcNumS_OPSezIII As DataColumn
    Private dcNumS_U As DataColumn
    Private dcNumS_USezI As DataColumn
    Private dcNumS_USezIV_TitEff As DataColumn
    Private dcNumS_USezIV_Cumulo As DataColumn
    Private dcNumS_USezVIA As DataColumn
    Private dcNumS_USezVIB As DataColumn
    Private dcNumS_USezVIC_3 As DataColumn
    Private dcNumS_USezVIC_4 As DataColumn
    Private dcNumS_USezVIC_5 As DataColumn
    Private dcNumS_K As DataColumn
    Private dcNumS_K1 As DataColumn
    Private dcNumS_K2 As DataColumn
    Private dcNumS_K3 As DataColumn
    Private dcNumS_K5 As DataColumn
    Private dcNumS_Z As DataColumn
    Private dcNumS_Irap As DataColumn
    Private dcNumS_Irap_SezV As DataColumn
    Private dcNumS_IrapIR As DataColumn
    Private dcNumS_IrapIS As DataColumn
    Private dcNumS_AC As DataColumn
    Private dcNumS_FC As DataColumn
    Private dcNumS_DI As DataColumn
    Private dcNumS_TR As DataColumn
    Private dcNumS_CE As DataColumn
    Private dcNumS_CESezI As DataColumn
    Private dcNumS_CESezI_B As DataColumn
    Private dcNumS_CESezII As DataColumn
    Private dcNumS_CESezII_B As DataColumn
    Private dcNumS_CESezII_C As DataColumn
    Private dcNumS_TN As DataColumn
    Private dcNumS_TNSezIII As DataColumn
    Private dcNumS_TNSezIV As DataColumn
    Private dcNumS_TNSezV As DataColumn
    Private dcNumS_TNSezVI As DataColumn
    Private dcNumS_TNSezVII As DataColumn
    Private dcNumS_GN As DataColumn
    Private dcNumS_GNSezIII As DataColumn
    Private dcNumS_GNSezIV As DataColumn
    Private dcNumS_GNSezV As DataColumn
    Private dcNumS_GNSezVI As DataColumn
    Private dcNumS_GNSezVII As DataColumn
    Private dcNumS_GC As DataColumn
    Private dcNumS_GCSezIII As DataColumn
    Private dcNumS_GCSezIV As DataColumn
    Private dcNumS_GCSezV As DataColumn
    Private dcNumS_GCSezVI As DataColumn
    Private dcNumS_GCSezVII As DataColumn
    Private dcNumS_GCSezIX As DataColumn
    Private dcNumS_NI As DataColumn
    Private dcNumS_NI_SezI As DataColumn
    Private dcNumS_NI_SezII As DataColumn
    Private dcNumS_NI_SezIII As DataColumn
    Private dcNumS_PN As DataColumn
    Private dcNumS_PNSezIV As DataColumn
    Private dcNumS_PNSezV As DataColumn
    Private dcNumS_PNSezVI As DataColumn
    Private dcNumS_PNSezVII As DataColumn
    Private dcS_NumTer As DataColumn
    Private dcS_NumFab As DataColumn
    Private dcVar_Data As DataColumn
    Private dcVar_Ora As DataColumn
    Private dcVar_SiglaOp As DataColumn
    Private dcVar_Data_Studi As DataColumn
    Private dcVar_Ora_Studi As DataColumn
    Private dcVar_SiglaOp_Studi As DataColumn
    Private dcVar_Data_Red As DataColumn
    Private dcVar_Ora_Red As DataColumn
    Private dcVar_SiglaOp_Red As DataColumn
    Private dcDatCtrl As DataColumn
    Private dcOraCtrl As DataColumn
    Private dcSiglaOpCtrl As DataColumn
    Private dcData_Sta As DataColumn
    Private dcOra_Sta As DataColumn
    Private dcSiglaOp_Sta As DataColumn
    Private dcDatVarForn As DataColumn
    Private dcOraVarForn As DataColumn
    Private dcSiglaOp_Sca As DataColumn
    Private dcVar_Data_Irap As DataColumn
    Private dcVar_Ora_Irap As DataColumn
    Private dcVar_SiglaOp_Irap As DataColumn
    Private dcDatCtrl_Irap As DataColumn
    Private dcOraCtrl_Irap As DataColumn
    Private dcSiglaOpCtrl_Irap As DataColumn
    Private dcData_Sta_Irap As DataColumn
    Private dcOra_Sta_Irap As DataColumn
    Private dcSiglaOp_Sta_Irap As DataColumn
    Private dcDatVarForn_Irap As DataColumn
    Private dcOraVarForn_Irap As DataColumn
    Private dcSiglaOp_Sca_Irap As DataColumn
    Private dcVar_Data_CNM As DataColumn
    Private dcVar_Ora_CNM As DataColumn
    Private dcVar_SiglaOp_CNM As DataColumn
    Private dcDatCtrl_CNM As DataColumn
    Private dcOraCtrl_CNM As DataColumn
    Private dcSiglaOpCtrl_CNM As DataColumn
    Private dcData_Sta_CNM As DataColumn
    Private dcOra_Sta_CNM As DataColumn
    Private dcSiglaOp_Sta_CNM As DataColumn
    Private dcDatVarForn_CNM As DataColumn
    Private dcOraVarForn_CNM As DataColumn
    Private dcSiglaOp_Sca_CNM As DataColumn
    Private dcDatVarRERFRG As DataColumn
    Private dcOraVarRERFRG As DataColumn
    Private dcDatVarGer As DataColumn
    Private dcOraVarGer As DataColumn
    Private dcDatVarF24 As DataColumn
    Private dcOraVarF24 As DataColumn
    Private dcImpTelem As DataColumn
    Private dcDichStudiChiusa As DataColumn
    Private dcDichStudiAnamalia As DataColumn
    Private dcDichStudiStampata As DataColumn
    Private dcNumM_Base As DataColumn
    Private dcNumM_NF As DataColumn
    Private dcNumM_NR As DataColumn
    Private dcNumM_MF As DataColumn
    Private dcNumM_MR As DataColumn
    Private dcNumM_MX As DataColumn
    Private dcNumM_MX_SezI As DataColumn
    Private dcNumM_CN As DataColumn
    Private dcNumM_CS As DataColumn
    Private dcNumM_CS_SezIII As DataColumn
    Private dcNumM_CS_SezIV As DataColumn
    Private dcNumM_CS19 As DataColumn
    Private dcNumM_CS23 As DataColumn
    Private dcNumM_CS25 As DataColumn
    Private dcNumM_CSNumDichInt As DataColumn
    Private dcNumM_NE As DataColumn
    Private dcNumM_ME As DataColumn
    Private dcNumM_CC As DataColumn
    Private dcNumM_CK As DataColumn
    Private dcNumM_NC As DataColumn
    Private dcNumM_MC As DataColumn
    Private dcNumM_NE_SezIA As DataColumn
    Private dcNumM_NE_SezIB As DataColumn
    Private dcNumM_NE_SezIC As DataColumn
    Private dcNumM_NF_SezI As DataColumn
    Private dcNumM_NF_SezIII As DataColumn
    Private dcNumM_NF_SezIV As DataColumn
    Private dcNumM_NF_SezV_Naz As DataColumn
    Private dcNumM_NR_SezI As DataColumn
    Private dcNumM_NR_SezII As DataColumn
    Private dcNumM_NX As DataColumn
    Private dcNumM_NX_SezI As DataColumn
    Private dcNumM_NX_SezII As DataColumn
    Private dcNumM_NX_SezIII As DataColumn
    Private dcNumM_NX_SezIV As DataColumn
    Private dcNumM_NX_SezV As DataColumn
    Private dcNumM_NX_SezVI As DataColumn
    Private dcNumM_NX_SezVII As DataColumn
    Private dcNumM_NX_SezVIII As DataColumn
    Private dcNumM_NX_SezIX As DataColumn
    Private dcNumM_NX_SezXA As DataColumn
    Private dcNumM_NX_SezXB As DataColumn
    Private dcNumM_NX_SezXI As DataColumn
    Private dcNumM_NX_SezXII As DataColumn
    Private dcNumM_NX_SezXIII As DataColumn
    Private dcNumM_NX_SezXIV As DataColumn
    Private dcNumM_ME_SezI As DataColumn
    Private dcNumM_ME_SezIA As DataColumn
    Private dcNumM_ME_SezIB As DataColumn
    Private dcNumM_ME_SezIC As DataColumn
    Private dcNumM_ME_SezII As DataColumn
    Private dcNumM_MF_SezI As DataColumn
    Private dcNumM_MR_SezI_A As DataColumn
    Private dcNumM_MR_SezI_B As DataColumn
    Private dcNumM_MR_SezII As DataColumn
    Private dcNumM_MX_SezII As DataColumn
    Private dcNumM_MX_SezIII As DataColumn
    Private dcNumM_MX_SezIV As DataColumn
    Private dcNumM_CC_SezI As DataColumn
    Private dcNumM_CC_SezII As DataColumn
    Private dcNumM_CK_SezI As DataColumn
    Private dcNumM_CK_SezII As DataColumn
    Private dcNumM_CS65 As DataColumn
    Private dcNumE_Base As DataColumn
    Private dcNumE_Ter As DataColumn
    Private dcNumE_Fab As DataColumn
    Private dcNumE_C As DataColumn
    Private dcNumE_D As DataColumn
    Private dcNumE_E As DataColumn
    Private dcNumE_F As DataColumn
    Private dcNumE_G As DataColumn
    Private dcNumE_H As DataColumn
    Private dcNumE_HSezI As DataColumn
    Private dcNumE_HSezII As DataColumn
    Private dcNumE_I As DataColumn
    Private dcNumE_L As DataColumn
    Private dcNumE_L1 As DataColumn
    Private dcNumE_L2 As DataColumn
    Private dcNumE_L4 As DataColumn
    Private dcNumE_M As DataColumn
    Private dcNumE_MSezII As DataColumn
    Private dcNumE_MSezIII As DataColumn
    Private dcNumE_Q As DataColumn
    Private dcNumE_QSezIII As DataColumn
    Private dcNumE_QSezXXV As DataColumn
    Private dcNumE_U As DataColumn
    Private dcNumE_USezI As DataColumn
    Private dcNumE_USezIV_TitEff As DataColumn
    Private dcNumE_USezIV_Cumulo As DataColumn
    Private dcNumE_USezVIA As DataColumn
    Private dcNumE_USezVIB As DataColumn
    Private dcNumE_USezVIC_3 As DataColumn
    Private dcNumE_USezVIC_4 As DataColumn
    Private dcNumE_USezVIC_5 As DataColumn
    Private dcNumE_T As DataColumn
    Private dcNumE_TSezIII As DataColumn
    Private dcNumE_TSezPart As DataColumn
    Private dcNumE_T8 As DataColumn
    Private dcNumE_K As DataColumn
    Private dcNumE_O As DataColumn
    Private dcNumE_S As DataColumn
    Private dcNumE_S_CFCF As DataColumn
    Private dcNumE_S_CFCG As DataColumn
    Private dcNumE_S_AccCedRF As DataColumn
    Private dcNumE_S_AccCedRG As DataColumn
    Private dcNumE_S_AccCedRH As DataColumn
    Private dcNumE_S_RC_Qua As DataColumn
    Private dcNumE_S_RC As DataColumn
    Private dcNumE_S_RD_Qua As DataColumn
    Private dcNumE_S_RD As DataColumn
    Private dcNumE_S_RE_Qua As DataColumn
    Private dcNumE_S_RE As DataColumn
    Private dcNumE_S_RH As DataColumn
    Private dcNumE_S_RF_Qua As DataColumn
    Private dcNumE_S_RF As DataColumn
    Private dcNumE_S_RG_Qua As DataColumn
    Private dcNumE_S_RG As DataColumn
    Private dcNumE_S_RN_Qua As DataColumn
    Private dcNumE_S_RN As DataColumn
    Private dcNumE_S_Energia As DataColumn
    Private dcNumE_S_Estremi As DataColumn
    Private dcNumE_S_Abruzzo As DataColumn
    Private dcNumE_S_SocColl As DataColumn
    Private dcNumS_ZFU As DataColumn
    Private dcNumS_ZES As DataColumn
    Private dcNumE_ZES As DataColumn
    Private dcNumE_S_CanoneRAI As DataColumn
    Private dcNumE_S_consorzi As DataColumn
    Private dcNumE_S_ACE As DataColumn
    Private dcNumE_S150 As DataColumn
    Private dcNumE_S153 As DataColumn
    Private dcNumE_S155 As DataColumn
    Private dcNumE_S160 As DataColumn
    Private dcNumE_ErrCont As DataColumn
    Private dcNumE_W As DataColumn
    Private dcNumE_Z As DataColumn
    Private dcNumE_AC As DataColumn
    Private dcNumE_FC As DataColumn
    Private dcNumE_DI As DataColumn
    Private dcNumE_Irap As DataColumn
    Private dcNumE_Irap_5 As DataColumn
    Private dcNumE_Irap_6 As DataColumn
    Private dcNumE_Irap_7 As DataColumn
    Private dcNumE_Irap_8 As DataColumn
    Private dcNumE_Irap_Funz As DataColumn
    Private dcNumE_Irap_Pubb As DataColumn
    Private dcNumE_Irap_SezV As DataColumn
    Private dcNumE_IrapIS As DataColumn
    Private dcNumE_IrapIK As DataColumn
    Private dcNumE_IrapIR As DataColumn
    Private dcNumE_IrapIR_Amm As DataColumn
    Private dcNumE_IrapIS_Amm As DataColumn
    Private dcNumE_IrapIR_Funz As DataColumn
    Private dcNumE_TR As DataColumn
    Private dcNumE_OP As DataColumn
    Private dcNumE_CE As DataColumn
    Private dcNumE_CESezI As DataColumn
    Private dcNumE_CESezI_B As DataColumn
    Private dcNumE_CESezII As DataColumn
    Private dcNumE_CESezII_B As DataColumn
    Private dcNumE_CESezII_C As DataColumn
    Private dcNumE_PN As DataColumn
    Private dcNumE_PNSezIV As DataColumn
    Private dcNumE_PNSezV As DataColumn
    Private dcNumE_PNSezVI As DataColumn
    Private dcNumE_PNSezVII As DataColumn
    Private dcE_NumTer As DataColumn
    Private dcE_NumFab As DataColumn
    Private dcNumS_RX As DataColumn
    Private dcS_NumRH_I As DataColumn
    Private dcS_NumRH_II As DataColumn
    Private dcS_NumRL_II As DataColumn
    Private dcS_NumRM_I As DataColumn
    Private dcS_NumRM_III As DataColumn
    Private dcS_NumRO As DataColumn
    Private dcS_NumSoci As DataColumn
    Private dcNumE_X As DataColumn
    Private dcE_NumRH_I As DataColumn
    Private dcE_NumRH_II As DataColumn
    Private dcE_NumRM_I_13 As DataColumn
    Private dcE_NumRM_II As DataColumn
    Private dcE_NumRM_III As DataColumn
    Private dcE_NumRO As DataColumn
    Private dcE_NumRW As DataColumn
    Private dcE_NumRL_II As DataColumn
    Private dcS_NumRighiXSezII As DataColumn
    Private dcE_NumRighiXSezII As DataColumn
    Private dcS_NumRighiXSezIV As DataColumn
    Private dcE_NumRighiXSezIV As DataColumn
    Private dcE_NumRighiRACont As DataColumn
    Private dcE_NumRighiRBCont As DataColumn
    Private dcNumE_MSezI As DataColumn
    Private dcE_NumRM_I_4 As DataColumn
    Private dcNumS_S401 As DataColumn
    Private dcNumE_S401 As DataColumn
    Private dcNumS_S402 As DataColumn
    Private dcNumE_S402 As DataColumn
    Private dcDatVarRXdaF24 As DataColumn
    Private dcOraVarRXdaF24 As DataColumn
    Private dcNumS_S420 As DataColumn
    Private dcNumS_S421 As DataColumn
    Private dcNumE_S420 As DataColumn
    Private dcNumE_S421 As DataColumn
    Private dcNumM_CS26 As DataColumn
    Private dcNumS_S462 As DataColumn
    Private dcNumE_S462 As DataColumn
    Private dcDatVarAccRidPrev As DataColumn
    Private dcOraVarAccRidPrev As DataColumn
    Private dcNumS_S490 As DataColumn
    Private dcNumE_S490 As DataColumn
    Private dcNumS_S521 As DataColumn
    Private dcNumS_S530 As DataColumn
    Private dcNumE_S521 As DataColumn
    Private dcNumE_S530 As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
#End Region

#Region " Proprieta' "

#End Region

#Region " Creazione Tabella "

    ''' <summary>
    ''' The table name "760_100" is the key used by InitVars, by GetTabellaByType callers and by the
    ''' deserialization lookup, so it must not change on bridator own. InitClass runs before the storage
    ''' settings are assigned.
    ''' </summary>
    Friend Sub New()
      ' The name passed to the base constructor is the one InitVars and the deserialization lookup
      ' search for in Tables.
      MyBase.New("760_100")
      '
            InitClass()
      '
            Me.NomeDatabase = "BNSTUDIO-2023"
            ' The same storage settings are assigned in the DataTable-based constructor below. A
            ' change here must be repeated there, or a deserialized table will carry different
            ' settings from a freshly created one.
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            ' Schema is set to an empty string and OrdineAggiornamento to zero, identically in
            ' both constructors.
            Me.OrdineAggiornamento = 0
            '
            Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Used only during deserialization. It does not call InitClass, so the table's columns come
    ''' solely from the Merge that follows in the DataSet constructor.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' Takes the name from the source table, so the typed table is registered under the same
      ' 760_100 key that InitVars and the deserialization lookup use.
      MyBase.New(table.TableName)
            '
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            '
            Me.ProgramNs = "lannodor"
    End Sub

#End Region
  End Class

#End Region

End Class
