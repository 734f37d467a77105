'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class ds760_241
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dt760_241 As _760_241DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    ''' <summary>
    ''' Rebuilds the dataset from serialized state in two phases: first the schema, taken from the
    ''' "XmlSchema" entry or recreated by InitClass, then the row data through GetSerializationData.
    ''' The schema must exist before the data is read so that rows land in the typed table's
    ''' columns.
    ''' </summary>
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The base constructor runs without InitClass so that the schema can come from the stream
        ' instead of from the defaults.
        MyBase.New
        ' SerializationInfo.GetValue throws a SerializationException when no "XmlSchema" entry
        ' exists, so the Else branch below is reached only when the entry is present but holds
        ' Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            ' A throwaway DataSet parses the schema text; only its table shape, its name and its
            ' constraint setting are carried over.
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' A schema with no table named "760_241" adds no typed table, and InitVars then leaves
            ' dt760_241 Nothing.
            If (Not (ds.Tables("760_241")) Is Nothing) Then
                ' The parsed table is wrapped in the typed class before the Merge so that the
                ' Tables entry is a _760_241DataTable. If Merge added the table itself, it would
                ' be a plain DataTable and the CType in InitVars would throw.
                Me.Tables.Add(New _760_241DataTable(ds.Tables("760_241")))
            End If
            ' The name and constraint setting come from the serialized schema, replacing the
            ' "ds760_241" and True defaults that InitClass would otherwise set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in the columns from the schema. The table
            ' added just above has none of bridator own, because bridator constructor copies only the name.
            ' The False argument means values from ds overwrite the current ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' This must follow the Merge: before it the typed table has no columns, so every
            ' column field would bind to Nothing.
            Me.InitVars
        Else
            ' With no schema text, the default table and settings are built exactly as in the
            ' parameterless constructor.
            Me.InitClass
        End If
        ' This runs in both branches, after the tables exist, so the serialized rows are read into
        ' the schema built above.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Refreshes the cached table field from the Tables collection, then the table's own column
    ''' fields. The deserialization constructor and Clone both call it after the table has been
    ''' created or reshaped.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws InvalidCastException if an entry named "760_241" exists but is not a
        ' _760_241DataTable; an absent entry simply yields Nothing.
        Me.dt760_241 = CType(Me.Tables("760_241"),_760_241DataTable)
		
        If (Not (Me.dt760_241) Is Nothing) Then
            ' Rebinds the table's column fields to the columns the table holds at this moment.
            Me.dt760_241.InitVars
        End If		
    End Sub
    
    ''' <summary>
    ''' Sets up the default schema; the parameterless constructor uses it, and so does
    ''' deserialization when no schema text is present.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_241"
        ' Constraints are enforced from the start, so a row that breaks a constraint defined on
        ' the table is rejected when it is added or changed.
        Me.EnforceConstraints = true
        ' The parameterless table constructor runs the table's own InitClass and assigns its fixed
        ' settings before the table is added here.
        Me.dt760_241 = New _760_241DataTable
        ' Adding the table to Tables lets name lookups, InitVars and GetTabellaByType reach the
        ' same instance that dt760_241 holds.
        Me.Tables.Add(Me.dt760_241)
    End Sub
    
    ''' <summary>
    ''' Returning False tells property-based serialization to skip the Tables collection; the
    ''' constructors recreate the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Relations are left out for the same reason as Tables. This dataset defines none of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
	
	''' <summary>
	''' Finds a table by exact runtime type. Object.Equals on Type objects matches only the
	''' identical type, so a derived or base type does not match. Tables are scanned in order and
	''' the first match is returned, or Nothing when none matches or objtype is Nothing. For
	''' example, GetType(_760_241DataTable) returns the same instance that the _760_241 property
	''' exposes, when that table is present.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype as Type) As Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase

		For Each tab As DataTable In Tables
			If Object.Equals(tab.GetType, objtype) Then
				' The DataTable is converted implicitly to DataTableBase on return, so a matched
				' table whose type does not derive from DataTableBase raises InvalidCastException
				' here.
				Return tab
			End If
		Next

		' This is reached when the loop finds no match, which includes the case of an empty Tables
		' collection.
		Return Nothing
	End Function
    
    ''' <summary>
    ''' Returns the cached field without a lookup, so it reflects only what InitClass or the last
    ''' InitVars bound; it is Nothing when no table named "760_241" was present at that time.
    ''' </summary>
    Public ReadOnly Property _760_241() As _760_241DataTable
        Get
            Return Me.dt760_241
        End Get
    End Property
	
	''' <summary>
	''' The base Clone returns a new instance with the same schema. Bridator cached table field must be
	''' rebound to the clone's own table. Otherwise _760_241 would return Nothing or a table that
	''' belongs to another instance.
	''' </summary>
	Public Overrides Function Clone() As Global.System.Data.DataSet
		' The cast relies on the base Clone creating an object of this same runtime type;
		' otherwise CType throws InvalidCastException.
		Dim cln As ds760_241 = CType(MyBase.Clone,ds760_241)
		cln.InitVars
		Return cln
	End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_241DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Every column field below is bound only by InitVars, by name. Until InitVars runs, or
        ''' when the table lacks that column, the field is Nothing. Declaration order has no effect,
        ''' because each binding is an independent lookup.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn

		Private dcDatVar As Global.System.Data.DataColumn
		
		Private dcOraVar As Global.System.Data.DataColumn
		
		Private dcFlagEdit As Global.System.Data.DataColumn
		
		Private dcChiavePadre As Global.System.Data.DataColumn
		
		Private dcChiaveCustom As Global.System.Data.DataColumn
		
        Private dcCalc_CN As Global.System.Data.DataColumn
		
		Private dcForzaDati As Global.System.Data.DataColumn
        
        Private dcCN1ReddMin As Global.System.Data.DataColumn
        
        Private dcCN1 As Global.System.Data.DataColumn
        
        Private dcCN2 As Global.System.Data.DataColumn
		
		Private dcCN3DaCS71 As Global.System.Data.DataColumn
        
        Private dcCN3DaCS As Global.System.Data.DataColumn
        
        Private dcCN3DaRSPiena As Global.System.Data.DataColumn
        
        Private dcCN3_Flag As Global.System.Data.DataColumn
        
        Private dcCN3c1 As Global.System.Data.DataColumn
        
        Private dcCN3c2 As Global.System.Data.DataColumn
        
        Private dcCN3c3 As Global.System.Data.DataColumn
        
        Private dcCN4c1 As Global.System.Data.DataColumn
        
        Private dcCN4c2 As Global.System.Data.DataColumn
        
        Private dcCN4c3 As Global.System.Data.DataColumn
        
        Private dcCN4c4 As Global.System.Data.DataColumn
        
        Private dcCN5DaCS71 As Global.System.Data.DataColumn
        
        Private dcCN5 As Global.System.Data.DataColumn
        
        Private dcCN6DaCS22 As Global.System.Data.DataColumn
		
		Private dcCN6DaNX87c3 As Global.System.Data.DataColumn
        
        Private dcCN6RispEn As Global.System.Data.DataColumn
        
        Private dcCN6DaNX As Global.System.Data.DataColumn
        
        Private dcCN6DaMX As Global.System.Data.DataColumn
        
        Private dcCN6DaMXDiCuiEr As Global.System.Data.DataColumn
		
		Private dcCN6DaMX25c2 As Global.System.Data.DataColumn
        
        Private dcCN6 As Global.System.Data.DataColumn
        
        Private dcCN7 As Global.System.Data.DataColumn
        
        Private dcCN8 As Global.System.Data.DataColumn
        
        Private dcCN9 As Global.System.Data.DataColumn
        
        Private dcCN10Abruzzo As Global.System.Data.DataColumn
        
        Private dcCN10 As Global.System.Data.DataColumn
        
        Private dcCN11 As Global.System.Data.DataColumn
        
        Private dcCN12 As Global.System.Data.DataColumn
        
        Private dcCN13 As Global.System.Data.DataColumn
        
        Private dcCN14_Rip As Global.System.Data.DataColumn
        
        Private dcCN14 As Global.System.Data.DataColumn
        
        Private dcCN15Old As Global.System.Data.DataColumn
        
        Private dcCN15Rip As Global.System.Data.DataColumn
		
		Private dcCN15DaNI As Global.System.Data.DataColumn
        
        Private dcCN15 As Global.System.Data.DataColumn
        
        Private dcCN16 As Global.System.Data.DataColumn
        
        Private dcCN17_NX55c3 As Global.System.Data.DataColumn
        
        Private dcCN17_NX62c1 As Global.System.Data.DataColumn
        
        Private dcCN17_NX62c2 As Global.System.Data.DataColumn
        
        Private dcCN17_NX62c3 As Global.System.Data.DataColumn
        
        Private dcCN17DaNI As Global.System.Data.DataColumn
		
		Private dcCN17daCS As Global.System.Data.DataColumn
 		Private dcCN17EccUti As Global.System.Data.DataColumn
		Private dcCN17AccVers As Global.System.Data.DataColumn
		Private dcCN17RecImp As Global.System.Data.DataColumn
        
        Private dcCN17CreRiv As Global.System.Data.DataColumn
        
        Private dcCN17 As Global.System.Data.DataColumn
        
        Private dcCN18ImpRat As Global.System.Data.DataColumn
        
        Private dcCN18EccUti As Global.System.Data.DataColumn
        
        Private dcCN18 As Global.System.Data.DataColumn
        
        Private dcCN19 As Global.System.Data.DataColumn
        
        Private dcCN20 As Global.System.Data.DataColumn
        
        Private dcCN21 As Global.System.Data.DataColumn
        
        Private dcCN22 As Global.System.Data.DataColumn
        
        Private dcCN23CreRiv As Global.System.Data.DataColumn
        
        Private dcCN23 As Global.System.Data.DataColumn
        
        Private dcCN24CreDis As Global.System.Data.DataColumn
        
        Private dcCN24Rimb As Global.System.Data.DataColumn
        
        Private dcCN24Comp As Global.System.Data.DataColumn
        
        Private dcCN24Acc As Global.System.Data.DataColumn
        
        Private dcCN24_flag As Global.System.Data.DataColumn
        
        Private dcCN24F24 As Global.System.Data.DataColumn
        
        Private dcS113c13 As Global.System.Data.DataColumn
        
        Private dcCS34PlusvRate As Global.System.Data.DataColumn
        
        Private dcCS34ImpRate As Global.System.Data.DataColumn
        
        Private dcCS34Rata As Global.System.Data.DataColumn
        
        Private dcCS34IIRata As Global.System.Data.DataColumn
        
        Private dcCS34IIRataInt As Global.System.Data.DataColumn
        
        Private dcCS34IIRataTot As Global.System.Data.DataColumn
        
        Private dcCS34IIIRata As Global.System.Data.DataColumn
        
        Private dcCS34IIIRataInt As Global.System.Data.DataColumn
        
        Private dcCS34IIIRataTot As Global.System.Data.DataColumn
        
        Private dcCS34IVRata As Global.System.Data.DataColumn
        
        Private dcCS34IVRataInt As Global.System.Data.DataColumn
        
        Private dcCS34IVRataTot As Global.System.Data.DataColumn
        
        Private dcCS34VRata As Global.System.Data.DataColumn
        
        Private dcCS34VRataInt As Global.System.Data.DataColumn
        
        Private dcCS34VRataTot As Global.System.Data.DataColumn
		
		''' <summary>
		''' The fields from here carry an _Ires suffix and largely follow the names of the
		''' unsuffixed group above. Not every unsuffixed field has a counterpart, however; for
		''' instance, no CN3DaCS71_Ires or CN5DaCS71_Ires field exists.
		''' </summary>
		Private dcCalc_Ires As Global.System.Data.DataColumn
        
        Private dcCN1ReddMin_Ires As Global.System.Data.DataColumn
        
        Private dcCN1_Ires As Global.System.Data.DataColumn
        
        Private dcCN2_Ires As Global.System.Data.DataColumn
		
        Private dcCN3DaCS_Ires As Global.System.Data.DataColumn
        
        Private dcCN3DaRSPiena_Ires As Global.System.Data.DataColumn
        
        Private dcCN3_Flag_Ires As Global.System.Data.DataColumn
        
        Private dcCN3c1_Ires As Global.System.Data.DataColumn
        
        Private dcCN3c2_Ires As Global.System.Data.DataColumn
        
        Private dcCN3c3_Ires As Global.System.Data.DataColumn
        
        Private dcCN4c1_Ires As Global.System.Data.DataColumn
        
        Private dcCN4c2_Ires As Global.System.Data.DataColumn
        
        Private dcCN4c3_Ires As Global.System.Data.DataColumn
        
        Private dcCN4c4_Ires As Global.System.Data.DataColumn
        
        Private dcCN5_Ires As Global.System.Data.DataColumn
        
        Private dcCN6DaCS22_Ires As Global.System.Data.DataColumn
		
		Private dcCN6DaNX87c3_Ires As Global.System.Data.DataColumn
        
        Private dcCN6DaMX25c2_Ires As Global.System.Data.DataColumn
        
        Private dcCN6RispEn_Ires As Global.System.Data.DataColumn
        
        Private dcCN6DaNX_Ires As Global.System.Data.DataColumn
        
        Private dcCN6DaMX_Ires As Global.System.Data.DataColumn
        
        Private dcCN6DaMXDiCuiEr_Ires As Global.System.Data.DataColumn
        
        Private dcCN6_Ires As Global.System.Data.DataColumn
        
        Private dcCN7_Ires As Global.System.Data.DataColumn
        
        Private dcCN8_Ires As Global.System.Data.DataColumn
        
        Private dcCN9_Ires As Global.System.Data.DataColumn
        
        Private dcCN10_Ires As Global.System.Data.DataColumn
        
        Private dcCN11_Ires As Global.System.Data.DataColumn
        
        Private dcCN12_Ires As Global.System.Data.DataColumn
        
        Private dcCN13_Ires As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The fields with a _P suffix, together with NumSocCons, form a further group that is
        ''' bound the same way.
        ''' </summary>
        Private dcReddPerdSocCons_P As Global.System.Data.DataColumn
		
		Private dcNumSocCons As Global.System.Data.DataColumn
        
        Private dcTotReddPerdSocCons_P As Global.System.Data.DataColumn
        
        Private dcTotRettCons_P As Global.System.Data.DataColumn
        
        Private dcReddCompl_P As Global.System.Data.DataColumn
        
        Private dcPerdUtil_P As Global.System.Data.DataColumn
    
        Private dcACEStartLib_P As Global.System.Data.DataColumn
        
        Private dcReddImpon_P As Global.System.Data.DataColumn
        
        Private dcImpReddImpon_P As Global.System.Data.DataColumn
        
        Private dcDetrazImp_P As Global.System.Data.DataColumn
        
        Private dcImpNetta_P As Global.System.Data.DataColumn
        
        Private dcAltCredImp_P As Global.System.Data.DataColumn
        
        Private dcRitTot_P As Global.System.Data.DataColumn
        
        Private dcIres_P As Global.System.Data.DataColumn
        
        Private dcCredAttrSocGrup_P As Global.System.Data.DataColumn
        
        Private dcEccPrecDic_P As Global.System.Data.DataColumn
        
        Private dcEccCompF24_P As Global.System.Data.DataColumn
        
        Private dcAccEcc_P As Global.System.Data.DataColumn
        
        Private dcIresDeb_P As Global.System.Data.DataColumn
        
        Private dcIresCre_P As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' These three fields sit apart from the groups their names match; since InitVars binds by
        ''' name, their position makes no difference.
        ''' </summary>
        Private dcCN10AlloggiSoc As Global.System.Data.DataColumn
		
		Private dcCN10AlloggiSoc_Ires As Global.System.Data.DataColumn
		
		Private dcCN10Abruzzo_Ires As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The Sys_ fields are declared and bound in the same way as the others; nothing in this
        ''' class treats them differently.
        ''' </summary>
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a complete table: the base receives the fixed name "760_241", the table's
        ''' InitClass runs, and then the fixed settings are assigned. The same five settings appear
        ''' in the other constructor, so a change here must be repeated there to keep both
        ''' construction paths alike.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_241")
            Me.InitClass
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' base-class properties set to literals; this class never reads them back.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' The dataset's deserialization constructor uses this one. It copies only TableName from
        ''' the given table and skips InitClass, so the result has no columns until a Merge adds
        ''' them. A Nothing argument fails with NullReferenceException at table.TableName.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            ' These are the same fixed settings as in the parameterless constructor, so tables
            ' from either path carry identical values.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        
        ''' <summary>
        ''' Each field is looked up by column name. A name the table lacks leaves bridator field Nothing
        ''' without raising an error. These strings must match the column names the table actually
        ''' has, so renaming a column means changing both.
        ''' </summary>
        Friend Sub InitVars()
            ' A column lookup by name falls back to a case-insensitive match when no exact-case
            ' match exists, so a column that differs only in letter case still binds.
            Me.dcFLAG = MyBase.Columns("FLAG")

			Me.dcDatVar = MyBase.Columns("DatVar")
			
			Me.dcOraVar = MyBase.Columns("OraVar")
			
			Me.dcFlagEdit = MyBase.Columns("FlagEdit")
			
			Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
			
			Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")

			' Calc_CN and ForzaDati are bound after the bookkeeping columns and before the
			' numbered CN lookups; the order only mirrors the declarations.
			Me.dcCalc_CN = MyBase.Columns("Calc_CN")

			Me.dcForzaDati = MyBase.Columns("ForzaDati")
			
			Me.dcCN1ReddMin = MyBase.Columns("CN1ReddMin")
            
            Me.dcCN1 = MyBase.Columns("CN1")
            
            Me.dcCN2 = MyBase.Columns("CN2")

			Me.dcCN3DaCS71 = MyBase.Columns("CN3DaCS71")
            
            Me.dcCN3DaCS = MyBase.Columns("CN3DaCS")
            
            Me.dcCN3DaRSPiena = MyBase.Columns("CN3DaRSPiena")
            
            Me.dcCN3_Flag = MyBase.Columns("CN3_Flag")
            
            Me.dcCN3c1 = MyBase.Columns("CN3c1")
            
            Me.dcCN3c2 = MyBase.Columns("CN3c2")
            
            Me.dcCN3c3 = MyBase.Columns("CN3c3")
            
            Me.dcCN4c1 = MyBase.Columns("CN4c1")
            
            Me.dcCN4c2 = MyBase.Columns("CN4c2")
            
            Me.dcCN4c3 = MyBase.Columns("CN4c3")
            
            Me.dcCN4c4 = MyBase.Columns("CN4c4")
            
            Me.dcCN5DaCS71 = MyBase.Columns("CN5DaCS71")
            
            Me.dcCN5 = MyBase.Columns("CN5")
            
            Me.dcCN6DaCS22 = MyBase.Columns("CN6DaCS22")
			
			Me.dcCN6DaNX87c3 = MyBase.Columns("CN6DaNX87c3")
            
            Me.dcCN6RispEn = MyBase.Columns("CN6RispEn")
            
            Me.dcCN6DaNX = MyBase.Columns("CN6DaNX")
            
            Me.dcCN6DaMX = MyBase.Columns("CN6DaMX")
            
            Me.dcCN6DaMXDiCuiEr = MyBase.Columns("CN6DaMXDiCuiEr")
			
			Me.dcCN6DaMX25c2 = MyBase.Columns("CN6DaMX25c2")
            
            Me.dcCN6 = MyBase.Columns("CN6")
            
            Me.dcCN7 = MyBase.Columns("CN7")
            
            Me.dcCN8 = MyBase.Columns("CN8")
            
            Me.dcCN9 = MyBase.Columns("CN9")
            
            Me.dcCN10Abruzzo = MyBase.Columns("CN10Abruzzo")
            
            Me.dcCN10 = MyBase.Columns("CN10")
            
            Me.dcCN11 = MyBase.Columns("CN11")
            
            Me.dcCN12 = MyBase.Columns("CN12")
            
            Me.dcCN13 = MyBase.Columns("CN13")
            
            Me.dcCN14_Rip = MyBase.Columns("CN14_Rip")
            
            Me.dcCN14 = MyBase.Columns("CN14")
            
            Me.dcCN15Old = MyBase.Columns("CN15Old")
            
            Me.dcCN15Rip = MyBase.Columns("CN15Rip")
			
			Me.dcCN15DaNI = MyBase.Columns("CN15DaNI")
            
            Me.dcCN15 = MyBase.Columns("CN15")
            
            Me.dcCN16 = MyBase.Columns("CN16")
            
            Me.dcCN17_NX55c3 = MyBase.Columns("CN17_NX55c3")
            
            Me.dcCN17_NX62c1 = MyBase.Columns("CN17_NX62c1")
            
            Me.dcCN17_NX62c2 = MyBase.Columns("CN17_NX62c2")
            
            Me.dcCN17_NX62c3 = MyBase.Columns("CN17_NX62c3")
            
            Me.dcCN17DaNI = MyBase.Columns("CN17DaNI")

            ' CN17daCS is spelled with a lower-case "da", unlike CN17DaNI just above; the string
            ' must match the table's column name, subject to the case rule noted at the start of
            ' this method.
            Me.dcCN17daCS = MyBase.Columns("CN17daCS")
			Me.dcCN17EccUti = MyBase.Columns("CN17EccUti")
			Me.dcCN17AccVers = MyBase.Columns("CN17AccVers")
			Me.dcCN17RecImp = MyBase.Columns("CN17RecImp")
            
            Me.dcCN17CreRiv = MyBase.Columns("CN17CreRiv")
            
            Me.dcCN17 = MyBase.Columns("CN17")
            
            Me.dcCN18ImpRat = MyBase.Columns("CN18ImpRat")
            
            Me.dcCN18EccUti = MyBase.Columns("CN18EccUti")
            
            Me.dcCN18 = MyBase.Columns("CN18")
            
            Me.dcCN19 = MyBase.Columns("CN19")
            
            Me.dcCN20 = MyBase.Columns("CN20")
            
            Me.dcCN21 = MyBase.Columns("CN21")
            
            Me.dcCN22 = MyBase.Columns("CN22")
            
            Me.dcCN23CreRiv = MyBase.Columns("CN23CreRiv")
            
            Me.dcCN23 = MyBase.Columns("CN23")
            
            Me.dcCN24CreDis = MyBase.Columns("CN24CreDis")
            
            Me.dcCN24Rimb = MyBase.Columns("CN24Rimb")
            
            Me.dcCN24Comp = MyBase.Columns("CN24Comp")
            
            Me.dcCN24Acc = MyBase.Columns("CN24Acc")
            
            Me.dcCN24_flag = MyBase.Columns("CN24_flag")
            
            Me.dcCN24F24 = MyBase.Columns("CN24F24")
            
            Me.dcS113c13 = MyBase.Columns("S113c13")
            
            ' The CS34 lookups that follow come in triples of Rata, RataInt and RataTot for II
            ' through V; a missing column leaves only its own field Nothing.
            Me.dcCS34PlusvRate = MyBase.Columns("CS34PlusvRate")
            
            Me.dcCS34ImpRate = MyBase.Columns("CS34ImpRate")
            
            Me.dcCS34Rata = MyBase.Columns("CS34Rata")
            
            Me.dcCS34IIRata = MyBase.Columns("CS34IIRata")
            
            Me.dcCS34IIRataInt = MyBase.Columns("CS34IIRataInt")
            
            Me.dcCS34IIRataTot = MyBase.Columns("CS34IIRataTot")
            
            Me.dcCS34IIIRata = MyBase.Columns("CS34IIIRata")
            
            Me.dcCS34IIIRataInt = MyBase.Columns("CS34IIIRataInt")
            
            Me.dcCS34IIIRataTot = MyBase.Columns("CS34IIIRataTot")
            
            Me.dcCS34IVRata = MyBase.Columns("CS34IVRata")
            
            Me.dcCS34IVRataInt = MyBase.Columns("CS34IVRataInt")
            
            Me.dcCS34IVRataTot = MyBase.Columns("CS34IVRataTot")
            
            Me.dcCS34VRata = MyBase.Columns("CS34VRata")
            
            Me.dcCS34VRataInt = MyBase.Columns("CS34VRataInt")
            
            Me.dcCS34VRataTot = MyBase.Columns("CS34VRataTot")
			
			' The _Ires lookups parallel the unsuffixed ones. If a column in one set is missing
			' from the table, only that field is left Nothing, and its counterpart still binds.
			Me.dcCalc_Ires = MyBase.Columns("Calc_Ires")
            
            Me.dcCN1ReddMin_Ires = MyBase.Columns("CN1ReddMin_Ires")
            
            Me.dcCN1_Ires = MyBase.Columns("CN1_Ires")
            
            Me.dcCN2_Ires = MyBase.Columns("CN2_Ires")

			Me.dcCN3DaCS_Ires = MyBase.Columns("CN3DaCS_Ires")
            
            Me.dcCN3DaRSPiena_Ires = MyBase.Columns("CN3DaRSPiena_Ires")
            
            Me.dcCN3_Flag_Ires = MyBase.Columns("CN3_Flag_Ires")
            
            Me.dcCN3c1_Ires = MyBase.Columns("CN3c1_Ires")
            
            Me.dcCN3c2_Ires = MyBase.Columns("CN3c2_Ires")
            
            Me.dcCN3c3_Ires = MyBase.Columns("CN3c3_Ires")
            
            Me.dcCN4c1_Ires = MyBase.Columns("CN4c1_Ires")
            
            Me.dcCN4c2_Ires = MyBase.Columns("CN4c2_Ires")
            
            Me.dcCN4c3_Ires = MyBase.Columns("CN4c3_Ires")
            
            Me.dcCN4c4_Ires = MyBase.Columns("CN4c4_Ires")
            
            Me.dcCN5_Ires = MyBase.Columns("CN5_Ires")
            
            Me.dcCN6DaCS22_Ires = MyBase.Columns("CN6DaCS22_Ires")
			
			Me.dcCN6DaNX87c3_Ires = MyBase.Columns("CN6DaNX87c3_Ires")
            
            Me.dcCN6DaMX25c2_Ires = MyBase.Columns("CN6DaMX25c2_Ires")
            
            Me.dcCN6RispEn_Ires = MyBase.Columns("CN6RispEn_Ires")
            
            Me.dcCN6DaNX_Ires = MyBase.Columns("CN6DaNX_Ires")
            
            Me.dcCN6DaMX_Ires = MyBase.Columns("CN6DaMX_Ires")
            
            Me.dcCN6DaMXDiCuiEr_Ires = MyBase.Columns("CN6DaMXDiCuiEr_Ires")
            
            Me.dcCN6_Ires = MyBase.Columns("CN6_Ires")
            
            Me.dcCN7_Ires = MyBase.Columns("CN7_Ires")
            
            Me.dcCN8_Ires = MyBase.Columns("CN8_Ires")
            
            Me.dcCN9_Ires = MyBase.Columns("CN9_Ires")
            
            Me.dcCN10_Ires = MyBase.Columns("CN10_Ires")
            
            Me.dcCN11_Ires = MyBase.Columns("CN11_Ires")
            
            Me.dcCN12_Ires = MyBase.Columns("CN12_Ires")
            
            Me.dcCN13_Ires = MyBase.Columns("CN13_Ires")
            
            ' The _P lookups and NumSocCons bind the last named group before the columns that are
            ' declared apart.
            Me.dcReddPerdSocCons_P = MyBase.Columns("ReddPerdSocCons_P")
			
			Me.dcNumSocCons = MyBase.Columns("NumSocCons")
            
            Me.dcTotReddPerdSocCons_P = MyBase.Columns("TotReddPerdSocCons_P")
            
            Me.dcTotRettCons_P = MyBase.Columns("TotRettCons_P")
            
            Me.dcReddCompl_P = MyBase.Columns("ReddCompl_P")
            
            Me.dcPerdUtil_P = MyBase.Columns("PerdUtil_P")
    
            Me.dcACEStartLib_P = MyBase.Columns("ACEStartLib_P")
            
            Me.dcReddImpon_P = MyBase.Columns("ReddImpon_P")
            
            Me.dcImpReddImpon_P = MyBase.Columns("ImpReddImpon_P")
            
            Me.dcDetrazImp_P = MyBase.Columns("DetrazImp_P")
            
            Me.dcImpNetta_P = MyBase.Columns("ImpNetta_P")
            
            Me.dcAltCredImp_P = MyBase.Columns("AltCredImp_P")
            
            Me.dcRitTot_P = MyBase.Columns("RitTot_P")
            
            Me.dcIres_P = MyBase.Columns("Ires_P")
            
            Me.dcCredAttrSocGrup_P = MyBase.Columns("CredAttrSocGrup_P")
            
            Me.dcEccPrecDic_P = MyBase.Columns("EccPrecDic_P")
            
            Me.dcEccCompF24_P = MyBase.Columns("EccCompF24_P")
            
            Me.dcAccEcc_P = MyBase.Columns("AccEcc_P")
            
            Me.dcIresDeb_P = MyBase.Columns("IresDeb_P")
            
            Me.dcIresCre_P = MyBase.Columns("IresCre_P")
            
            Me.dcCN10AlloggiSoc = MyBase.Columns("CN10AlloggiSoc")
			
			Me.dcCN10AlloggiSoc_Ires = MyBase.Columns("CN10AlloggiSoc_Ires")
			
			Me.dcCN10Abruzzo_Ires = MyBase.Columns("CN10Abruzzo_Ires")
            
            ' The Sys_ columns are bound last. Because every lookup is independent, a missing Sys_
            ' column does not stop the earlier fields from binding.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
            
        End Sub
        
    End Class
    
End Class
