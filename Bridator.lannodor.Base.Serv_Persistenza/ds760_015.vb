' Defines a typed DataSet that holds a single table named "760_015", whose nested table class
' keeps one cached DataColumn field per column. A new instance builds its table through InitClass.
' A deserialized instance reads the stored XML schema, merges it into an empty typed table, caches
' references and then restores the serialized content. The table reference and the column
' references live in fields, not in lookups. InitVars refreshes them by name after deserialization
' and after Clone, so the cached fields point at the objects this instance owns. Both table
' constructors also stamp the same persistence settings, such as database name and year, on the
' table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Collections
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Dichiarazione delle tabelle "

    ''' <summary>
    ''' Cached typed reference that the _760_015 property returns. It is set directly by InitClass,
    ''' or by InitVars after deserialization and cloning. It stays Nothing when a deserialized
    ''' schema contained no "760_015" table.
    ''' </summary>
    Private dt760_015 As _760_015DataTable

#End Region

#Region " Costruttori "

    ''' <summary>
    ''' The base constructor runs first, then InitClass creates and registers the typed table, so a
    ''' new instance always starts with one empty "760_015" table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runtime deserialization entry point. It takes one of two paths depending on whether an XML
    ''' schema string was stored under "XmlSchema". SerializationInfo.GetValue throws if that entry
    ''' is absent, so the Else branch only handles an entry that holds Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            ' The schema is parsed into a separate scratch DataSet rather than into Me. This lets
            ' Me receive a typed table first, into which the scratch set's columns are then
            ' merged.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table goes into Tables before Merge so that Merge fills this instance.
            ' Without it, Merge would add a plain DataTable named "760_015", and InitVars
            ' would then fail bridator cast.
            If Not (ds.Tables("760_015") Is Nothing) Then Me.Tables.Add(New _760_015DataTable(ds.Tables("760_015")))
            ' InitClass is skipped on this path, so the set's name and constraint setting are
            ' taken from the serialized schema instead of the defaults InitClass would write.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the serialized schema add bridator columns to the typed
            ' table, which is still empty. With preserveChanges False, incoming values
            ' overwrite current ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge, because only then do the columns exist. Called earlier,
            ' every name lookup in the table's InitVars would return Nothing and leave all the
            ' column fields empty.
            InitVars()
        Else
            ' With no stored schema, the instance is built exactly as the public constructor
            ' builds it.
            InitClass()
        End If
        ' Runs after both branches, so the serialized content it restores lands in tables that are
        ' already typed and registered.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table by name and then asks it to re-cache its columns. If no table named
    ''' "760_015" exists, the lookup yields Nothing, the guard skips the column step, and _760_015
    ''' then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_015 = CType(Me.Tables("760_015"), _760_015DataTable)
        If Not Me.dt760_015 Is Nothing Then Me.dt760_015.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up a new, empty instance. The table is created with bridator own columns and registered
    ''' under "760_015".
    ''' </summary>
    Private Sub InitClass()
        ' The literal is the DataSet's own name, distinct from the table key "760_015" used for
        ' lookups.
        Me.DataSetName = "ds760_015"
        ' Constraints are on for a fresh instance. The deserialization path instead copies
        ' whatever the serialized schema said.
        Me.EnforceConstraints = True
        Me.dt760_015 = New _760_015DataTable()

        ' Registration under the table's own name is what lets InitVars and GetTabellaByType find
        ' it later. The field and the collection entry refer to the same object from here on.
        Me.Tables.Add(Me.dt760_015)

    End Sub
#End Region

    ''' <summary>
    ''' DataSet consults this to decide whether its Tables property is written by property-based
    ''' (design-time) serialization. Returning False keeps the table out of that output, since every
    ''' constructor path here recreates it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reason as ShouldSerializeTables. This DataSet defines no relations of bridator own to
    ''' write out.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables and returns the first table whose runtime type equals objtype exactly, or
    ''' Nothing if none matches. The comparison is on exact type, so base types do not match. For
    ''' example, GetType(_760_015DataTable) returns the table, but GetType(DataTableBase) returns
    ''' Nothing because the table's runtime type is the subclass.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objItem As DataTable In Me.Tables
            ' The cast assumes that a table of the requested type derives from DataTableBase.
            ' Asking for a type outside that hierarchy, such as a plain DataTable present in
            ' Tables, would throw InvalidCastException here instead of returning Nothing.
            If Object.Equals(objItem.GetType, objtype) Then Return CType(objItem, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up. Its value reflects the last
    ''' InitClass or InitVars call, so code that replaces or removes the table in Tables must call
    ''' InitVars to keep this property in step.
    ''' </summary>
    Public ReadOnly Property _760_015() As _760_015DataTable
        Get
            Return Me.dt760_015
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The cast relies on the base clone producing an instance of this same runtime type. The
        ' copy holds the structure of the original, and its own fields must still be re-pointed.
        Dim cln As ds760_015 = CType(MyBase.Clone, ds760_015)
        ' Without this, the clone's cached table and column fields could refer to objects other
        ' than the tables it actually holds. InitVars re-reads them from the copy's own Tables and
        ' Columns.
        cln.InitVars()
        Return cln
    End Function

#Region " DataTable "

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_015DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Dichiarazioni delle colonne "

        ''' <summary>
        ''' Each field caches one column of this table. InitVars fills them by name, and any
        ''' column absent from the schema leaves bridator field Nothing.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' Like dcFLAG, each field below is filled only by a matching name lookup in InitVars.
        ''' Adding a column therefore needs both a field here and an assignment there, or the field
        ''' stays Nothing.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalc_E As System.Data.DataColumn
        Private dcCodifNew As System.Data.DataColumn
        Private dcDesAtNew As System.Data.DataColumn
        Private dcCodCom As System.Data.DataColumn
        Private dcComAt As System.Data.DataColumn
        Private dcProAt As System.Data.DataColumn
        Private dcIndAt As System.Data.DataColumn
        Private dcCapAt As System.Data.DataColumn
        Private dcCausaEsclStudi As System.Data.DataColumn
        Private dcAdegIva As System.Data.DataColumn
        Private dcIvaStudi As System.Data.DataColumn
        Private dcS83c1 As System.Data.DataColumn
        Private dcE2 As System.Data.DataColumn
        Private dcE3 As System.Data.DataColumn
        Private dcE4 As System.Data.DataColumn
        Private dcE5Perd As System.Data.DataColumn
        Private dcE5DiCui As System.Data.DataColumn
        Private dcE5 As System.Data.DataColumn
        Private dcE6 As System.Data.DataColumn
        Private dcE7Quote As System.Data.DataColumn
        Private dcE7Magg As System.Data.DataColumn
        Private dcE7Magg_29 As System.Data.DataColumn
        Private dcE7c1 As System.Data.DataColumn
        Private dcE7 As System.Data.DataColumn
        Private dcE8Oneri As System.Data.DataColumn
        Private dcE8Magg As System.Data.DataColumn
        Private dcE8Magg_29 As System.Data.DataColumn
        Private dcE8c1 As System.Data.DataColumn
        Private dcE8 As System.Data.DataColumn
        Private dcE9 As System.Data.DataColumn
        Private dcE10AltreSpe As System.Data.DataColumn
        Private dcE10SpeManDed As System.Data.DataColumn
        Private dcE10 As System.Data.DataColumn
        Private dcE10DiCuiBeni As System.Data.DataColumn
        Private dcE11CoCoCo As System.Data.DataColumn
        Private dcE11 As System.Data.DataColumn
        Private dcE12DiCui As System.Data.DataColumn
        Private dcE12 As System.Data.DataColumn
        Private dcE13 As System.Data.DataColumn
        Private dcE14 As System.Data.DataColumn
        Private dcE15Altre As System.Data.DataColumn
        Private dcE15_75 As System.Data.DataColumn
        Private dcE15SpeseNoAdd As System.Data.DataColumn
        Private dcE15SpeseAdd As System.Data.DataColumn
        Private dcE15 As System.Data.DataColumn
        Private dcE16Man As System.Data.DataColumn
        Private dcE16 As System.Data.DataColumn
        Private dcE16Altre As System.Data.DataColumn
        Private dcE16Ded As System.Data.DataColumn
        Private dcE17SpeAlbMan As System.Data.DataColumn
        Private dcE17AltreSpe As System.Data.DataColumn
        Private dcE17SpeAlb As System.Data.DataColumn
        Private dcE17SpeForm As System.Data.DataColumn
        Private dcE17SpeServizi As System.Data.DataColumn
        Private dcE17SpeServiziCalc As System.Data.DataColumn
        Private dcE17 As System.Data.DataColumn
        Private dcE18 As System.Data.DataColumn
        Private dcE19Altro As System.Data.DataColumn
        Private dcE19Costi As System.Data.DataColumn
        Private dcE19FlagIrap As System.Data.DataColumn
        Private dcE19IrapDed As System.Data.DataColumn
        Private dcE19FlagIrapDip As System.Data.DataColumn
        Private dcE19IrapDip As System.Data.DataColumn
        Private dcE19IMU As System.Data.DataColumn
        Private dcE19 As System.Data.DataColumn
        Private dcE20 As System.Data.DataColumn
        Private dcE21 As System.Data.DataColumn
        Private dcE22 As System.Data.DataColumn
        Private dcE23 As System.Data.DataColumn
        Private dcE23Trust As System.Data.DataColumn
        Private dcE24 As System.Data.DataColumn
        Private dcE24Trust As System.Data.DataColumn
        ''' <summary>
        ''' Paired fields, one GGPeriodo and one GGAnnoSol for each suffix from 17 through 22,
        ''' giving twelve fields in all.
        ''' </summary>
        Private dcC_GGPeriodo_17 As System.Data.DataColumn
        Private dcC_GGAnnoSol_17 As System.Data.DataColumn
        Private dcC_GGPeriodo_18 As System.Data.DataColumn
        Private dcC_GGAnnoSol_18 As System.Data.DataColumn
        Private dcC_GGPeriodo_19 As System.Data.DataColumn
        Private dcC_GGAnnoSol_19 As System.Data.DataColumn
        Private dcC_GGPeriodo_20 As System.Data.DataColumn
        Private dcC_GGAnnoSol_20 As System.Data.DataColumn
        Private dcC_GGPeriodo_21 As System.Data.DataColumn
        Private dcC_GGAnnoSol_21 As System.Data.DataColumn
        Private dcC_GGPeriodo_22 As System.Data.DataColumn
        Private dcC_GGAnnoSol_22 As System.Data.DataColumn
        ''' <summary>
        ''' Groups of four fields (Cos5, Spe5, Ded5, Res5) repeat for each suffix from 17 through
        ''' 22, giving twenty-four fields in all.
        ''' </summary>
        Private dcC_Cos5_17 As System.Data.DataColumn
        Private dcC_Spe5_17 As System.Data.DataColumn
        Private dcC_Ded5_17 As System.Data.DataColumn
        Private dcC_Res5_17 As System.Data.DataColumn
        Private dcC_Cos5_18 As System.Data.DataColumn
        Private dcC_Spe5_18 As System.Data.DataColumn
        Private dcC_Ded5_18 As System.Data.DataColumn
        Private dcC_Res5_18 As System.Data.DataColumn
        Private dcC_Cos5_19 As System.Data.DataColumn
        Private dcC_Spe5_19 As System.Data.DataColumn
        Private dcC_Ded5_19 As System.Data.DataColumn
        Private dcC_Res5_19 As System.Data.DataColumn
        Private dcC_Cos5_20 As System.Data.DataColumn
        Private dcC_Spe5_20 As System.Data.DataColumn
        Private dcC_Ded5_20 As System.Data.DataColumn
        Private dcC_Res5_20 As System.Data.DataColumn
        Private dcC_Cos5_21 As System.Data.DataColumn
        Private dcC_Spe5_21 As System.Data.DataColumn
        Private dcC_Ded5_21 As System.Data.DataColumn
        Private dcC_Res5_21 As System.Data.DataColumn
        Private dcC_Cos5_22 As System.Data.DataColumn
        Private dcC_Spe5_22 As System.Data.DataColumn
        Private dcC_Ded5_22 As System.Data.DataColumn
        Private dcC_Res5_22 As System.Data.DataColumn
        ''' <summary>
        ''' Six fields with suffixes 22 through 27, the same suffix range that the C_Tot fields
        ''' further down use.
        ''' </summary>
        Private dcC_Plus_22 As System.Data.DataColumn
        Private dcC_Plus_23 As System.Data.DataColumn
        Private dcC_Plus_24 As System.Data.DataColumn
        Private dcC_Plus_25 As System.Data.DataColumn
        Private dcC_Plus_26 As System.Data.DataColumn
        Private dcC_Plus_27 As System.Data.DataColumn
        Private dcCalc_C_18 As System.Data.DataColumn
        Private dcCalc_C_19 As System.Data.DataColumn
        Private dcCalc_C_20 As System.Data.DataColumn
        Private dcCalc_C_21 As System.Data.DataColumn
        Private dcCalc_C_22 As System.Data.DataColumn
        Private dcCalc_C_23 As System.Data.DataColumn
        ''' <summary>
        ''' The two-number fields follow a fixed pattern. For a first number from 18 to 22, the
        ''' second runs from 22 up to the first plus 4: for 21 that gives 22, 23, 24 and 25. For 23,
        ''' it runs from 23 to 27. That is twenty fields in total.
        ''' </summary>
        Private dcC_18_22 As System.Data.DataColumn
        Private dcC_19_22 As System.Data.DataColumn
        Private dcC_19_23 As System.Data.DataColumn
        Private dcC_20_22 As System.Data.DataColumn
        Private dcC_20_23 As System.Data.DataColumn
        Private dcC_20_24 As System.Data.DataColumn
        Private dcC_21_22 As System.Data.DataColumn
        Private dcC_21_23 As System.Data.DataColumn
        Private dcC_21_24 As System.Data.DataColumn
        Private dcC_21_25 As System.Data.DataColumn
        Private dcC_22_22 As System.Data.DataColumn
        Private dcC_22_23 As System.Data.DataColumn
        Private dcC_22_24 As System.Data.DataColumn
        Private dcC_22_25 As System.Data.DataColumn
        Private dcC_22_26 As System.Data.DataColumn
        Private dcC_23_23 As System.Data.DataColumn
        Private dcC_23_24 As System.Data.DataColumn
        Private dcC_23_25 As System.Data.DataColumn
        Private dcC_23_26 As System.Data.DataColumn
        Private dcC_23_27 As System.Data.DataColumn
        ''' <summary>
        ''' Six fields with suffixes 22 through 27, matching the C_Plus range above.
        ''' </summary>
        Private dcC_Tot_22 As System.Data.DataColumn
        Private dcC_Tot_23 As System.Data.DataColumn
        Private dcC_Tot_24 As System.Data.DataColumn
        Private dcC_Tot_25 As System.Data.DataColumn
        Private dcC_Tot_26 As System.Data.DataColumn
        Private dcC_Tot_27 As System.Data.DataColumn
        Private dcC_Annota1 As System.Data.DataColumn
        Private dcC_Annota2 As System.Data.DataColumn
        Private dcS44 As System.Data.DataColumn
        Private dcS45 As System.Data.DataColumn
        Private dcS46 As System.Data.DataColumn
        Private dcS47 As System.Data.DataColumn
        Private dcE21Rip_Ires As System.Data.DataColumn
        Private dcMaggVal As System.Data.DataColumn
        Private dcRipE21 As System.Data.DataColumn
        Private dcE21_Ires As System.Data.DataColumn
        Private dcE22_Ires As System.Data.DataColumn
        Private dcE23_Ires As System.Data.DataColumn
        Private dcE23Trust_Ires As System.Data.DataColumn
        Private dcForzaDati As System.Data.DataColumn
        Private dcQuadroChiuso As System.Data.DataColumn
        Private dcCalcMaggVal As System.Data.DataColumn
        Private dcH_ValBeniStr As System.Data.DataColumn
        Private dcEsenteIva As System.Data.DataColumn
        Private dcVolAff As System.Data.DataColumn
        Private dcAltreOp As System.Data.DataColumn
        Private dcG17_StudiB As System.Data.DataColumn
        Private dcIva As System.Data.DataColumn
        Private dcSplitPayment As System.Data.DataColumn
        Private dcIvaDiCuiAnniPrec As System.Data.DataColumn
        Private dcIvaDiCuiAnnoCorr As System.Data.DataColumn
        Private dcG19_StudiC As System.Data.DataColumn
        Private dcAltraIva As System.Data.DataColumn
        ''' <summary>
        ''' The Sys_ columns are cached like any other column. Nothing in this class treats them
        ''' differently.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

#End Region

#Region " Costruttori "

        ''' <summary>
        ''' The name passed here must equal the "760_015" key that ds760_015 uses in its Tables
        ''' lookups. A different name would make those lookups return Nothing.
        ''' </summary>
        Friend Sub New()
            MyBase.new("760_015")
            ' InitClass runs before the property settings below, so those settings are applied to
            ' a table that already has its columns.
            Me.InitClass()
            ' The same five values are set in the other constructor. A change here must be
            ' mirrored there, or a table rebuilt by deserialization would carry different settings
            ' than a freshly created one.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            ' proprietà utilizzate per la creazione della stored di aggiornamento
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the TableName of the given table, with no columns and no InitClass call.
        ''' Columns arrive later, when the deserializing DataSet merges the schema into this empty
        ''' table. Passing Nothing throws on the TableName access, which is why the caller checks
        ''' the table exists first.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.new(table.TableName)
            ' proprietà utilizzate per la creazione della stored di aggiornamento
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The string keys must match the column names exactly as created or serialized.
        ''' DataColumnCollection's name lookup returns Nothing for a missing name instead of
        ''' throwing, so a misspelt key fails only when that field is later used. Renaming a
        ''' column means changing bridator key here.
        ''' </summary>
        Friend Sub InitVars()
            ' Runs from ds760_015.InitVars after deserialization and after Clone. Each call
            ' reassigns every field, so running it again after the column set changes refreshes
            ' the whole cache. A column that was removed leaves its field Nothing.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_E = MyBase.Columns("Calc_E")
            Me.dcCodifNew = MyBase.Columns("CodifNew")
            Me.dcDesAtNew = MyBase.Columns("DesAtNew")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcComAt = MyBase.Columns("ComAt")
            Me.dcProAt = MyBase.Columns("ProAt")
            Me.dcIndAt = MyBase.Columns("IndAt")
            Me.dcCapAt = MyBase.Columns("CapAt")
            Me.dcCausaEsclStudi = MyBase.Columns("CausaEsclStudi")
            Me.dcAdegIva = MyBase.Columns("AdegIva")
            Me.dcIvaStudi = MyBase.Columns("IvaStudi")
            Me.dcS83c1 = MyBase.Columns("S83c1")
            Me.dcE2 = MyBase.Columns("E2")
            Me.dcE3 = MyBase.Columns("E3")
            Me.dcE4 = MyBase.Columns("E4")
            Me.dcE5Perd = MyBase.Columns("E5Perd")
            Me.dcE5DiCui = MyBase.Columns("E5DiCui")
            Me.dcE5 = MyBase.Columns("E5")
            Me.dcE6 = MyBase.Columns("E6")
            Me.dcE7Quote = MyBase.Columns("E7Quote")
            Me.dcE7Magg = MyBase.Columns("E7Magg")
            Me.dcE7Magg_29 = MyBase.Columns("E7Magg_29")
            Me.dcE7c1 = MyBase.Columns("E7c1")
            Me.dcE7 = MyBase.Columns("E7")
            Me.dcE8Oneri = MyBase.Columns("E8Oneri")
            Me.dcE8Magg = MyBase.Columns("E8Magg")
            Me.dcE8Magg_29 = MyBase.Columns("E8Magg_29")
            Me.dcE8c1 = MyBase.Columns("E8c1")
            Me.dcE8 = MyBase.Columns("E8")
            Me.dcE9 = MyBase.Columns("E9")
            Me.dcE10AltreSpe = MyBase.Columns("E10AltreSpe")
            Me.dcE10SpeManDed = MyBase.Columns("E10SpeManDed")
            Me.dcE10 = MyBase.Columns("E10")
            Me.dcE10DiCuiBeni = MyBase.Columns("E10DiCuiBeni")
            Me.dcE11CoCoCo = MyBase.Columns("E11CoCoCo")
            Me.dcE11 = MyBase.Columns("E11")
            Me.dcE12DiCui = MyBase.Columns("E12DiCui")
            Me.dcE12 = MyBase.Columns("E12")
            Me.dcE13 = MyBase.Columns("E13")
            Me.dcE14 = MyBase.Columns("E14")
            Me.dcE15Altre = MyBase.Columns("E15Altre")
            Me.dcE15_75 = MyBase.Columns("E15_75")
            Me.dcE15SpeseNoAdd = MyBase.Columns("E15SpeseNoAdd")
            Me.dcE15SpeseAdd = MyBase.Columns("E15SpeseAdd")
            Me.dcE15 = MyBase.Columns("E15")
            Me.dcE16Man = MyBase.Columns("E16Man")
            Me.dcE16 = MyBase.Columns("E16")
            Me.dcE16Altre = MyBase.Columns("E16Altre")
            Me.dcE16Ded = MyBase.Columns("E16Ded")
            Me.dcE17SpeAlbMan = MyBase.Columns("E17SpeAlbMan")
            Me.dcE17AltreSpe = MyBase.Columns("E17AltreSpe")
            Me.dcE17SpeAlb = MyBase.Columns("E17SpeAlb")
            Me.dcE17SpeForm = MyBase.Columns("E17SpeForm")
            Me.dcE17SpeServizi = MyBase.Columns("E17SpeServizi")
            Me.dcE17SpeServiziCalc = MyBase.Columns("E17SpeServiziCalc")
            Me.dcE17 = MyBase.Columns("E17")
            Me.dcE18 = MyBase.Columns("E18")
            Me.dcE19Altro = MyBase.Columns("E19Altro")
            Me.dcE19Costi = MyBase.Columns("E19Costi")
            Me.dcE19FlagIrap = MyBase.Columns("E19FlagIrap")
            Me.dcE19IrapDed = MyBase.Columns("E19IrapDed")
            Me.dcE19FlagIrapDip = MyBase.Columns("E19FlagIrapDip")
            Me.dcE19IrapDip = MyBase.Columns("E19IrapDip")
            Me.dcE19IMU = MyBase.Columns("E19IMU")
            Me.dcE19 = MyBase.Columns("E19")
            Me.dcE20 = MyBase.Columns("E20")
            Me.dcE21 = MyBase.Columns("E21")
            Me.dcE22 = MyBase.Columns("E22")
            Me.dcE23 = MyBase.Columns("E23")
            Me.dcE23Trust = MyBase.Columns("E23Trust")
            Me.dcE24 = MyBase.Columns("E24")
            Me.dcE24Trust = MyBase.Columns("E24Trust")
            ' The paired period columns are looked up per suffix, in the same order as their
            ' declarations, which makes a missing or misspelt key easy to spot by comparing the
            ' two lists.
            Me.dcC_GGPeriodo_17 = MyBase.Columns("C_GGPeriodo_17")
            Me.dcC_GGAnnoSol_17 = MyBase.Columns("C_GGAnnoSol_17")
            Me.dcC_GGPeriodo_18 = MyBase.Columns("C_GGPeriodo_18")
            Me.dcC_GGAnnoSol_18 = MyBase.Columns("C_GGAnnoSol_18")
            Me.dcC_GGPeriodo_19 = MyBase.Columns("C_GGPeriodo_19")
            Me.dcC_GGAnnoSol_19 = MyBase.Columns("C_GGAnnoSol_19")
            Me.dcC_GGPeriodo_20 = MyBase.Columns("C_GGPeriodo_20")
            Me.dcC_GGAnnoSol_20 = MyBase.Columns("C_GGAnnoSol_20")
            Me.dcC_GGPeriodo_21 = MyBase.Columns("C_GGPeriodo_21")
            Me.dcC_GGAnnoSol_21 = MyBase.Columns("C_GGAnnoSol_21")
            Me.dcC_GGPeriodo_22 = MyBase.Columns("C_GGPeriodo_22")
            Me.dcC_GGAnnoSol_22 = MyBase.Columns("C_GGAnnoSol_22")
            Me.dcC_Cos5_17 = MyBase.Columns("C_Cos5_17")
            Me.dcC_Spe5_17 = MyBase.Columns("C_Spe5_17")
            Me.dcC_Ded5_17 = MyBase.Columns("C_Ded5_17")
            Me.dcC_Res5_17 = MyBase.Columns("C_Res5_17")
            Me.dcC_Cos5_18 = MyBase.Columns("C_Cos5_18")
            Me.dcC_Spe5_18 = MyBase.Columns("C_Spe5_18")
            Me.dcC_Ded5_18 = MyBase.Columns("C_Ded5_18")
            Me.dcC_Res5_18 = MyBase.Columns("C_Res5_18")
            Me.dcC_Cos5_19 = MyBase.Columns("C_Cos5_19")
            Me.dcC_Spe5_19 = MyBase.Columns("C_Spe5_19")
            Me.dcC_Ded5_19 = MyBase.Columns("C_Ded5_19")
            Me.dcC_Res5_19 = MyBase.Columns("C_Res5_19")
            Me.dcC_Cos5_20 = MyBase.Columns("C_Cos5_20")
            Me.dcC_Spe5_20 = MyBase.Columns("C_Spe5_20")
            Me.dcC_Ded5_20 = MyBase.Columns("C_Ded5_20")
            Me.dcC_Res5_20 = MyBase.Columns("C_Res5_20")
            Me.dcC_Cos5_21 = MyBase.Columns("C_Cos5_21")
            Me.dcC_Spe5_21 = MyBase.Columns("C_Spe5_21")
            Me.dcC_Ded5_21 = MyBase.Columns("C_Ded5_21")
            Me.dcC_Res5_21 = MyBase.Columns("C_Res5_21")
            Me.dcC_Cos5_22 = MyBase.Columns("C_Cos5_22")
            Me.dcC_Spe5_22 = MyBase.Columns("C_Spe5_22")
            Me.dcC_Ded5_22 = MyBase.Columns("C_Ded5_22")
            Me.dcC_Res5_22 = MyBase.Columns("C_Res5_22")
            ' These lookups and the C_Tot ones below cover suffixes 22 through 27. A column added
            ' to either range needs its own line here.
            Me.dcC_Plus_22 = MyBase.Columns("C_Plus_22")
            Me.dcC_Plus_23 = MyBase.Columns("C_Plus_23")
            Me.dcC_Plus_24 = MyBase.Columns("C_Plus_24")
            Me.dcC_Plus_25 = MyBase.Columns("C_Plus_25")
            Me.dcC_Plus_26 = MyBase.Columns("C_Plus_26")
            Me.dcC_Plus_27 = MyBase.Columns("C_Plus_27")
            Me.dcCalc_C_18 = MyBase.Columns("Calc_C_18")
            Me.dcCalc_C_19 = MyBase.Columns("Calc_C_19")
            Me.dcCalc_C_20 = MyBase.Columns("Calc_C_20")
            Me.dcCalc_C_21 = MyBase.Columns("Calc_C_21")
            Me.dcCalc_C_22 = MyBase.Columns("Calc_C_22")
            Me.dcCalc_C_23 = MyBase.Columns("Calc_C_23")
            ' Keys must reproduce the two-number pattern exactly, for example "C_21_25". Mistyping
            ' one digit only yields Nothing for that field, with no error at this point.
            Me.dcC_18_22 = MyBase.Columns("C_18_22")
            Me.dcC_19_22 = MyBase.Columns("C_19_22")
            Me.dcC_19_23 = MyBase.Columns("C_19_23")
            Me.dcC_20_22 = MyBase.Columns("C_20_22")
            Me.dcC_20_23 = MyBase.Columns("C_20_23")
            Me.dcC_20_24 = MyBase.Columns("C_20_24")
            Me.dcC_21_22 = MyBase.Columns("C_21_22")
            Me.dcC_21_23 = MyBase.Columns("C_21_23")
            Me.dcC_21_24 = MyBase.Columns("C_21_24")
            Me.dcC_21_25 = MyBase.Columns("C_21_25")
            Me.dcC_22_22 = MyBase.Columns("C_22_22")
            Me.dcC_22_23 = MyBase.Columns("C_22_23")
            Me.dcC_22_24 = MyBase.Columns("C_22_24")
            Me.dcC_22_25 = MyBase.Columns("C_22_25")
            Me.dcC_22_26 = MyBase.Columns("C_22_26")
            Me.dcC_23_23 = MyBase.Columns("C_23_23")
            Me.dcC_23_24 = MyBase.Columns("C_23_24")
            Me.dcC_23_25 = MyBase.Columns("C_23_25")
            Me.dcC_23_26 = MyBase.Columns("C_23_26")
            Me.dcC_23_27 = MyBase.Columns("C_23_27")
            Me.dcC_Tot_22 = MyBase.Columns("C_Tot_22")
            Me.dcC_Tot_23 = MyBase.Columns("C_Tot_23")
            Me.dcC_Tot_24 = MyBase.Columns("C_Tot_24")
            Me.dcC_Tot_25 = MyBase.Columns("C_Tot_25")
            Me.dcC_Tot_26 = MyBase.Columns("C_Tot_26")
            Me.dcC_Tot_27 = MyBase.Columns("C_Tot_27")
            Me.dcC_Annota1 = MyBase.Columns("C_Annota1")
            Me.dcC_Annota2 = MyBase.Columns("C_Annota2")
            Me.dcS44 = MyBase.Columns("S44")
            Me.dcS45 = MyBase.Columns("S45")
            Me.dcS46 = MyBase.Columns("S46")
            Me.dcS47 = MyBase.Columns("S47")
            Me.dcE21Rip_Ires = MyBase.Columns("E21Rip_Ires")
            Me.dcMaggVal = MyBase.Columns("MaggVal")
            Me.dcRipE21 = MyBase.Columns("RipE21")
            Me.dcE21_Ires = MyBase.Columns("E21_Ires")
            Me.dcE22_Ires = MyBase.Columns("E22_Ires")
            Me.dcE23_Ires = MyBase.Columns("E23_Ires")
            Me.dcE23Trust_Ires = MyBase.Columns("E23Trust_Ires")
            ' From here to the end, the lookups cover the flag, value and system columns declared
            ' last. The same rule applies: an absent name leaves the field Nothing.
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcQuadroChiuso = MyBase.Columns("QuadroChiuso")
            Me.dcCalcMaggVal = MyBase.Columns("CalcMaggVal")
            Me.dcH_ValBeniStr = MyBase.Columns("H_ValBeniStr")
            Me.dcEsenteIva = MyBase.Columns("EsenteIva")
            Me.dcVolAff = MyBase.Columns("VolAff")
            Me.dcAltreOp = MyBase.Columns("AltreOp")
            Me.dcG17_StudiB = MyBase.Columns("G17_StudiB")
            Me.dcIva = MyBase.Columns("Iva")
            Me.dcSplitPayment = MyBase.Columns("SplitPayment")
            Me.dcIvaDiCuiAnniPrec = MyBase.Columns("IvaDiCuiAnniPrec")
            Me.dcIvaDiCuiAnnoCorr = MyBase.Columns("IvaDiCuiAnnoCorr")
            Me.dcG19_StudiC = MyBase.Columns("G19_StudiC")
            Me.dcAltraIva = MyBase.Columns("AltraIva")
            ' The Sys_ columns are cached here like any other column. The cache is complete only
            ' once this last lookup has run.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

#End Region

    End Class

#End Region

End Class
