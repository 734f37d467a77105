' Holds a typed DataSet with a single table named "760_005", whose table class declares a long
' list of column fields. A new instance builds its schema through InitClass. A deserialized
' instance rebuilds the schema from a stored XML schema string, merges it, and then loads the row
' data. The dt760_005 field caches the table object, and InitVars keeps it in step with Tables.
' InitVars therefore has to run after any step that replaces the table objects, which here means
' deserialization and Clone.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_005
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, returned by the _760_005 property. InitClass or
    ''' InitVars sets it, and it stays Nothing if Tables has no table named "760_005".
    ''' </summary>
    Private dt760_005 As _760_005DataTable

    ''' <summary>
    ''' Builds the default schema directly; no XML schema is read on this path.
    ''' </summary>
    Public Sub New()
       Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the schema first and only then reads the row data,
    ''' because the data can only be loaded into columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
		' A serialized schema string stored under "XmlSchema" is retrieved from the serialization
		' info. If it is Nothing, the default layout is built instead.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
		If Not (strSchema Is Nothing) Then
			' A throwaway DataSet parses the schema, so the typed table can be created and the
			' settings copied without touching this instance's own state.
			Dim ds As New DataSet()
			ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
			' If the stored schema has no "760_005" table, no typed table is added. InitVars then
			' leaves dt760_005 as Nothing.
			If Not (ds.Tables("760_005") Is Nothing) Then
				' The wrapping constructor takes only the table name from the parsed table. Its
				' columns come in through the Merge below, which matches tables by name.
				Me.Tables.Add(New _760_005DataTable(ds.Tables("760_005")))
			End If
			' Carries the stored DataSetName and constraint setting over, in place of the defaults
			' InitClass would have applied.
			Me.DataSetName = ds.DataSetName
			Me.EnforceConstraints = ds.EnforceConstraints
			' preserveChanges False, with MissingSchemaAction.Add, adds to this instance every
			' table, column and constraint of the parsed schema that it lacks, including the
			' columns of the typed table added just above.
			Me.Merge(ds, False, MissingSchemaAction.Add)
                ' Must come after the Merge so that the cached table reference, and the table's
                ' own InitVars, see the merged schema.
                Call InitVars()
		Else
			' No stored schema, so the same default layout as the parameterless constructor is
			' used.
			Call InitClass()
		End If
		' Reads the serialized row data into the tables built by either branch. Calling it before
		' the schema exists would leave no columns to receive the values.
		GetSerializationData(info, context)
	End Sub

    ''' <summary>
    ''' Re-binds dt760_005 to whatever table named "760_005" is currently in Tables, then lets that
    ''' table re-bind its own state. Callers use it after deserialization and after Clone.
    ''' </summary>
    Friend Sub InitVars()
        ' The CType yields Nothing when no such table exists. It would fail if a table with that
        ' name exists but is not a _760_005DataTable.
        Me.dt760_005 = CType(Me.Tables("760_005"), _760_005DataTable)
        ' The guard covers a schema without this table, where the table-level InitVars cannot be
        ' called.
        If Not Me.dt760_005 Is Nothing Then Me.dt760_005.InitVars()
    End Sub

	''' <summary>
	''' Default schema: sets the DataSet name, turns constraint checking on, and creates and
	''' registers the typed table. It is reached only from the parameterless constructor and from
	''' the no-schema branch of deserialization.
	''' </summary>
	Private Sub InitClass()
        Me.DataSetName = "ds760_005"
		Me.EnforceConstraints = True
        ' The parameterless table constructor is the one that calls the table's InitClass, so this
        ' table gets its default columns.
        Me.dt760_005 = New _760_005DataTable()
        Me.Tables.Add(Me.dt760_005)
	End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a separate property.
    ''' Serialization still carries the schema through "XmlSchema" and the rows through
    ''' GetSerializationData.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, applied to the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan of Tables for the first table whose runtime type equals objtype. Nothing is
    ''' returned when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each t As DataTable In Tables
            ' Type equality is exact, so a table of a type derived from objtype does not match.
            ' With only the typed table present, passing GetType(_760_005DataTable) returns it and
            ' any other type returns Nothing.
            If Object.Equals(t.GetType, objtype) Then
                ' The cast assumes the matched type derives from DataTableBase. A matching table
                ' of another DataTable type would make CType throw.
                Return CType(t, DataTableBase)

            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up. If Tables changes without a
    ''' following InitVars call, the result can refer to a stale object.
    ''' </summary>
    Public ReadOnly Property _760_005() As _760_005DataTable
        Get
            Return Me.dt760_005
        End Get
    End Property

	Public Overrides Function Clone() As DataSet
        ' The base Clone copies the schema but no rows, and it is cast back to this type.
        Dim cln As ds760_005 = CType(MyBase.Clone, ds760_005)
        ' Re-binds the clone's cached fields to the clone's own table objects, so its _760_005
        ' property does not keep pointing at a table that InitVars has not bound.
        cln.InitVars()
		Return cln
	End Function

    <DebuggerStepThrough()>
    Partial Public Class _760_005DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds a private reference to one DataColumn of this table. The table's
        ''' InitVars is called after a merge, which is where such references are bound again to the
        ''' columns actually in the table.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_Perd As DataColumn
        Private dcTipoIns As DataColumn
        Private dcUtiNoTass As DataColumn
        Private dcUtiNoTassPrec As DataColumn
        Private dcPerdPrecSIIQ_Lim As DataColumn
        Private dcPerdPrecSIIQ_Piena As DataColumn
        Private dcPerdPrecMagg_Lim As DataColumn
        Private dcPerdPrecMagg_Piena As DataColumn
        Private dcPerdPrecBanche_Lim As DataColumn
        Private dcPerdPrecBanche_Piena As DataColumn
        Private dcPerdLimit_SIIQ As DataColumn
        Private dcPerdLimit_Ires As DataColumn
        Private dcPerdLimit_Magg As DataColumn
        Private dcPerdLimit_AddIres As DataColumn
        Private dcPerdLimitB_SIIQ As DataColumn
        Private dcPerdLimitB_Ires As DataColumn
        Private dcPerdLimitB_Magg As DataColumn
        Private dcPerdLimitB_AddIres As DataColumn
        Private dcPerdPiena_SIIQ As DataColumn
        Private dcPerdPiena_Ires As DataColumn
        Private dcPerdPiena_Magg As DataColumn
        Private dcPerdPiena_AddIres As DataColumn
        Private dcPerdPienaB_SIIQ As DataColumn
        Private dcPerdPienaB_Ires As DataColumn
        Private dcPerdPienaB_Magg As DataColumn
        Private dcPerdPienaB_AddIres As DataColumn
        Private dcS45Cessione As DataColumn
        Private dcS45CodFis1 As DataColumn
        Private dcS45CodFis2 As DataColumn
        Private dcS45CodFis3 As DataColumn
        Private dcS45CodFis4 As DataColumn
        Private dcS45CodFis5 As DataColumn
        Private dcPerdPrec_DaTN As DataColumn
        Private dcPerdPrec_DaGN As DataColumn
        Private dcPerdPrec_DaPN As DataColumn
        Private dcPerdPrecB_DaTN As DataColumn
        Private dcPerdPrecB_DaGN As DataColumn
        Private dcPerdPrecB_DaPN As DataColumn
        Private dcPerdCorr_DaTN As DataColumn
        Private dcPerdCorr_DaRF As DataColumn
        Private dcUtiNoTassFuturi As DataColumn
        Private dcCompNeg As DataColumn
        Private dcS113ACE As DataColumn
        Private dcS113CalcEcc As DataColumn
        Private dcS113EcccreIRAP As DataColumn
        Private dcS113EccRip As DataColumn
        Private dcS114CalcRendTot As DataColumn
        Private dcS114_RendTot As DataColumn
        Private dcS114EccRip As DataColumn
        Private dcS114CalcEcc As DataColumn
        Private dcS114EcccreIRAP As DataColumn
        Private dcS114AddBanche As DataColumn
        Private dcS184DaRN As DataColumn
        Private dcS184DaTN As DataColumn
        Private dcS184DaGN As DataColumn
        Private dcS184Diff As DataColumn
        Private dcS184ReddEse_RF As DataColumn
        Private dcS184ReddEse_RH As DataColumn
        Private dcS184Fruito As DataColumn
        Private dcS184TotAgev As DataColumn
        Private dcS184Perdite As DataColumn
        Private dcS184Perdite_RHOrd As DataColumn
        Private dcS184TraspStrada As DataColumn
        Private dcS184LimDed As DataColumn
        Private dcS184TotDip As DataColumn
        Private dcS184GG As DataColumn
        Private dcS184LimMaxDed As DataColumn
        Private dcS184LimMaxDedRes As DataColumn
        Private dcS184TotAgevAcc As DataColumn
        Private dcS166IIPer As DataColumn
        Private dcS166IPer As DataColumn
        Private dcS166 As DataColumn
        Private dcS168IIPer As DataColumn
        Private dcS168IPer As DataColumn
        Private dcS168 As DataColumn
        Private dcS168BIIPer As DataColumn
        Private dcS168BIPer As DataColumn
        Private dcS168B As DataColumn
        Private dcS173IIPer As DataColumn
        Private dcS173IPer As DataColumn
        Private dcS173 As DataColumn
        Private dcNoLimitH As DataColumn
        Private dcNoLimitF As DataColumn
        Private dcNoLimitG As DataColumn
        Private dcNoLimitC As DataColumn
        Private dcPerdDaRF As DataColumn
        Private dcPerdDaRC As DataColumn
        Private dcPerdDaRH As DataColumn
        Private dcPerdDaRD As DataColumn
        Private dcPerdDaRG As DataColumn
        Private dcPerdZFU_S184c6 As DataColumn
        Private dcPerdZFU_S184c7 As DataColumn
        Private dcPerdZFU_S184c8 As DataColumn
        Private dcF_1 As DataColumn
        Private dcF_3 As DataColumn
        Private dcF_4 As DataColumn
        Private dcF_5 As DataColumn
        Private dcG_1 As DataColumn
        Private dcG_3 As DataColumn
        Private dcG_4 As DataColumn
        Private dcG_5 As DataColumn
        Private dcH_1 As DataColumn
        Private dcH_2 As DataColumn
        Private dcH_3 As DataColumn
        Private dcH_5 As DataColumn
        Private dcH_6 As DataColumn
        Private dcC_1 As DataColumn
        Private dcC_2 As DataColumn
        Private dcC_4 As DataColumn
        Private dcC_5 As DataColumn
        Private dcC_6 As DataColumn
        Private dcS11Piena_1 As DataColumn
        Private dcS11Piena_2 As DataColumn
        Private dcS11Piena_3 As DataColumn
        Private dcS11Piena_4 As DataColumn
        Private dcS11Piena_5 As DataColumn
        Private dcS11Piena_6 As DataColumn
        Private dcPerdIll_1 As DataColumn
        Private dcPerdIll_2 As DataColumn
        Private dcPerdIll_3 As DataColumn
        Private dcPerdIll_4 As DataColumn
        Private dcPerdIll_5 As DataColumn
        Private dcPerdIll_6 As DataColumn
        Private dcTotPerdite_1 As DataColumn
        Private dcTotPerdite_2 As DataColumn
        Private dcTotPerdite_3 As DataColumn
        Private dcTotPerdite_4 As DataColumn
        Private dcTotPerdite_5 As DataColumn
        Private dcTotPerdite_6 As DataColumn
        Private dcH_MaxPerd As DataColumn
        Private dcReddDaRF As DataColumn
        Private dcReddImpDaRF As DataColumn
        Private dcReddDaRG As DataColumn
        Private dcReddImpDaRG As DataColumn
        Private dcPerdDaRF_Ires As DataColumn
        Private dcPerdDaRC_Ires As DataColumn
        Private dcPerdDaRH_Ires As DataColumn
        Private dcPerdDaRD_Ires As DataColumn
        Private dcPerdDaRG_Ires As DataColumn
        Private dcF_1_Ires As DataColumn
        Private dcF_3_Ires As DataColumn
        Private dcF_4_Ires As DataColumn
        Private dcF_5_Ires As DataColumn
        Private dcG_1_Ires As DataColumn
        Private dcG_3_Ires As DataColumn
        Private dcG_4_Ires As DataColumn
        Private dcG_5_Ires As DataColumn
        Private dcH_1_Ires As DataColumn
        Private dcH_2_Ires As DataColumn
        Private dcH_3_Ires As DataColumn
        Private dcH_5_Ires As DataColumn
        Private dcH_6_Ires As DataColumn
        Private dcC_1_Ires As DataColumn
        Private dcC_2_Ires As DataColumn
        Private dcC_4_Ires As DataColumn
        Private dcC_5_Ires As DataColumn
        Private dcC_6_Ires As DataColumn
        Private dcS11Piena_1_Ires As DataColumn
        Private dcS11Piena_2_Ires As DataColumn
        Private dcS11Piena_3_Ires As DataColumn
        Private dcS11Piena_4_Ires As DataColumn
        Private dcS11Piena_5_Ires As DataColumn
        Private dcS11Piena_6_Ires As DataColumn
        Private dcPerdIll_1_Ires As DataColumn
        Private dcPerdIll_2_Ires As DataColumn
        Private dcPerdIll_3_Ires As DataColumn
        Private dcPerdIll_4_Ires As DataColumn
        Private dcPerdIll_5_Ires As DataColumn
        Private dcPerdIll_6_Ires As DataColumn
        Private dcTotPerdite_1_Ires As DataColumn
        Private dcTotPerdite_2_Ires As DataColumn
        Private dcTotPerdite_3_Ires As DataColumn
        Private dcTotPerdite_4_Ires As DataColumn
        Private dcTotPerdite_5_Ires As DataColumn
        Private dcTotPerdite_6_Ires As DataColumn
        Private dcPerdNoRip As DataColumn
        Private dcPerdRicSocCed As DataColumn
        Private dcProspRS_Flag As DataColumn
        Private dcS2PerdNoLimMan As DataColumn
        Private dcS2PerdNoLim As DataColumn
        Private dcE21 As DataColumn
        Private dcE21_Ires As DataColumn
        Private dcS284 As DataColumn
        Private dcS284_Ires As DataColumn
        Private dcE22 As DataColumn
        Private dcE22_Ires As DataColumn
        Private dcAddIresPrec As DataColumn
        Private dcH_MaxPerd_Ires As DataColumn
        Private dcReddDaRF_Ires As DataColumn
        Private dcReddImpDaRF_Ires As DataColumn
        Private dcReddDaRG_Ires As DataColumn
        Private dcReddImpDaRG_Ires As DataColumn
        Private dcTipoPerd As DataColumn
        Private dcS9MisuraLim As DataColumn
        Private dcS9MisuraPiena As DataColumn
        Private dcS10PresPer As DataColumn
        Private dcS10LimMan As DataColumn
        Private dcS10Lim As DataColumn
        Private dcS11PresPer As DataColumn
        Private dcS11PienaMan As DataColumn
        Private dcS11Piena As DataColumn
        Private dcRF_Z As DataColumn
        Private dcRG_Z As DataColumn
        Private dcDiCuiIll_Z As DataColumn
        Private dcTotAgevAcc_Z As DataColumn
        Private dcRH16_Z As DataColumn
        Private dcTotDiff_Z As DataColumn
        Private dcTotDiffTrust_Z As DataColumn
        Private dcReddEsRF_Z As DataColumn
        Private dcReddEsRF_ZTrust As DataColumn
        Private dcReddEsRG_Z As DataColumn
        Private dcReddEsRG_ZTrust As DataColumn
        Private dcReddEsRH_Z As DataColumn
        Private dcReddEsRH_ZTrust As DataColumn
        Private dcReddEsFruito_Z As DataColumn
        Private dcReddEsFruito_ZTrust As DataColumn
        Private dcTotAgev_Z As DataColumn
        Private dcTotAgev_ZTrust As DataColumn
        Private dcPerdRF_Z As DataColumn
        Private dcPerdRG_Z As DataColumn
        Private dcFlagPerdRHOrd_Z As DataColumn
        Private dcPerdRHOrd_Z As DataColumn
        Private dcFlagPerdDiCuiPiena_Z As DataColumn
        Private dcPerdDiCuiPiena_Z As DataColumn
        Private dcReddEsRC_Z As DataColumn
        Private dcReddEsRD_Z As DataColumn
        Private dcPerdRF_ZTrust As DataColumn
        Private dcPerdRH_ZTrust As DataColumn
        Private dcPerdIll_ZTrust As DataColumn
        Private dcF_1DaRF As DataColumn
        Private dcH_1DaRH As DataColumn
        Private dcPerdRHSempl_ZTrust As DataColumn
        Private dcPerdRG_ZTrust As DataColumn
        Private dcS113_DaPN As DataColumn
        Private dcS166_DaPN As DataColumn
        Private dcS184_DaPN As DataColumn
        Private dcF_1DaRF_Ires As DataColumn
        Private dcH_1DaRH_Ires As DataColumn
        Private dcS251c1 As DataColumn
        Private dcS251c2 As DataColumn
        Private dcS251c3 As DataColumn
        Private dcS251c4 As DataColumn
        Private dcS251c5 As DataColumn
        Private dcS252c1 As DataColumn
        Private dcS252c2 As DataColumn
        Private dcS253c1 As DataColumn
        Private dcS253c2 As DataColumn
        Private dcS253c3 As DataColumn
        Private dcS254c1 As DataColumn
        Private dcS254c2 As DataColumn
        Private dcS254c3 As DataColumn
        Private dcS254c4 As DataColumn
        Private dcS254c5 As DataColumn
        Private dcS255c1 As DataColumn
        Private dcS255c2 As DataColumn
        Private dcS255c3 As DataColumn
        Private dcS255c4 As DataColumn
        Private dcS255c5 As DataColumn
        Private dcS255c6 As DataColumn
        Private dcS256c1 As DataColumn
        Private dcS256c2 As DataColumn
        Private dcS256c3 As DataColumn
        Private dcS256c4 As DataColumn
        Private dcS256c5 As DataColumn
        Private dcS261c1 As DataColumn
        Private dcS261c2 As DataColumn
        Private dcS262c1 As DataColumn
        Private dcS262c2 As DataColumn
        Private dcS470c3 As DataColumn
        Private dcS493Totale As DataColumn
        Private dcS493Reddito As DataColumn
        Private dcS291PerPrec3 As DataColumn
        Private dcS291PerPrec2 As DataColumn
        Private dcS291PerPrec As DataColumn
        Private dcS291Periodo As DataColumn
        Private dcS293PerPrec3 As DataColumn
        Private dcS293PerPrec2 As DataColumn
        Private dcS293PerPrec As DataColumn
        Private dcS293Periodo As DataColumn
        Private dcS295PerPrec3 As DataColumn
        Private dcS295PerPrec2 As DataColumn
        Private dcS295PerPrec As DataColumn
        Private dcS295Periodo As DataColumn
        Private dcCalc_ZFU As DataColumn
        Private dcPerdLimOrd_Prov As DataColumn
        Private dcPerdLimOrd_Acc As DataColumn
        Private dcPerdPiena_Prov As DataColumn
        Private dcPerdPiena_c3 As DataColumn
        Private dcPerdLimOrd_Prov_IRES As DataColumn
        Private dcPerdLimOrd_Acc_IRES As DataColumn
        Private dcPerdPiena_Prov_IRES As DataColumn
        Private dcPerdPiena_c3_IRES As DataColumn
        Private dcUtPerdite As DataColumn
        Private dcPerdPrec_01 As DataColumn
        Private dcPerdPrec_02 As DataColumn
        Private dcG_1DaRG As DataColumn
        Private dcG_1DaRG_Ires As DataColumn
        Private dcH_1DaRHSempl As DataColumn
        Private dcH_1DaRHSempl_Ires As DataColumn
        Private dcS291c2 As DataColumn
        Private dcPerdPrec_V58_Flag As DataColumn
        Private dcPerdPrec_V58 As DataColumn
        Private dcPerdPrec_V59_Flag As DataColumn
        Private dcPerdPrec_V59 As DataColumn
        Private dcPerdLimitB_Ires_Flag As DataColumn
        Private dcPerdPienaB_Ires_Flag As DataColumn
        Private dcS46MisLim As DataColumn
        Private dcS46MisPiena As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass. It passes the name "760_005" to the base, which is the
        ''' key that the DataSet-level InitVars and the deserialization constructor look up, and
        ''' then runs InitClass to build the default columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_005")
            Call InitClass()
            ' Both constructors assign these DataTableBase settings the same values, so a table
            ' rebuilt during deserialization carries the same settings as a freshly built one.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only while deserializing. It copies the TableName of the parsed table and skips
        ''' InitClass, so the columns come from the Merge that follows and not from the default
        ''' layout.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from the given table. Its columns, rows and constraints are
            ' not read here.
            MyBase.New(table.TableName)
            ' The settings are repeated here because this path does not go through the
            ' parameterless constructor, which is the other place they are assigned.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

    End Class

End Class
