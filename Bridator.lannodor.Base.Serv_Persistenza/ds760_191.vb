' A typed DataSet holding one table named "760_191", whose nested typed table keeps a DataColumn
' reference for each of its columns. A dataset built in code gets its table from InitClass. A
' restored one rebuilds the table from the "XmlSchema" string in the SerializationInfo, merges
' that schema in, and only then binds the cached references through InitVars. The dataset's
' dt760_191 field and the table's dc fields cache the Tables and Columns collections, so every
' path that replaces those collections, such as deserialization and Clone, must call InitVars
' afterwards. Both table constructors set the same five settings inherited from DataTableBase.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization

<Serializable(), _
DebuggerStepThrough()> _
Partial Public Class ds760_191
    Inherits DataSetBase

#Region " Definizione Variabili "

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars. It is Nothing after
    ''' restoring from a schema with no "760_191" table, and then the _760_191 property returns
    ''' Nothing too.
    ''' </summary>
    Private dt760_191 As _760_191DataTable

#End Region

#Region " Gestione dataset tipizzato "

    ''' <summary>
    ''' Builds an empty dataset: after the base constructor, InitClass adds one typed table, so
    ''' _760_191 is non-Nothing as soon as New returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Called when a serialized instance is restored. No MyBase call is written, so the base
    ''' class's parameterless constructor runs implicitly before this body. The schema string picks
    ''' the path: with a schema the layout comes from it, and without one it comes from InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws if info has no "XmlSchema" entry; a stored null value gives Nothing,
        ' which selects the InitClass branch below.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            ' The schema is read into a separate plain DataSet first, so its table list can be
            ' inspected before anything is added to this instance.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty, because that constructor copies only the name. Merge
            ' matches tables by name, so it then finds "760_191" already present and fills the
            ' columns into this typed instance instead of adding a plain DataTable.
            If Not (ds.Tables("760_191") Is Nothing) Then Me.Tables.Add(New _760_191DataTable(ds.Tables("760_191")))
            ' Dataset-level settings are taken from the schema rather than from InitClass's
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns, any other tables and the constraints
            ' the schema describes; the temporary dataset holds no rows, so only schema is merged.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' This must come after Merge, because only then do the typed table and bridator columns
            ' exist to be bound by name.
            InitVars()
        Else
            ' No schema string: the layout comes from InitClass, with the fixed name and
            ' EnforceConstraints True.
            InitClass()
        End If
        ' Runs on both branches and must stay after them, because the serialized data is loaded
        ' into the tables they have just set up.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Refreshes the cached table reference, then the table's own column caches, from the current
    ''' Tables collection. The code here calls it after deserialization and after Clone, and any
    ''' other code that replaces the tables must call it too. The CType cast throws if a table named
    ''' "760_191" exists but is not a _760_191DataTable.
    ''' </summary>
    Friend Sub InitVars()
        dt760_191 = CType(Me.Tables("760_191"), _760_191DataTable)
        ' The typed table binds bridator column fields by name. A column absent from the schema
        ' leaves bridator field Nothing instead of raising an error.
        If Not (dt760_191 Is Nothing) Then dt760_191.InitVars()

    End Sub

    ''' <summary>
    ''' Used for a new, empty dataset. The typed table's parameterless constructor supplies bridator
    ''' own setup.
    ''' </summary>
    Private Sub InitClass()

        ' Fixed name for a dataset built in code; a restored one takes its name from the schema
        ' instead.
        Me.DataSetName = "ds760_191"
        Me.EnforceConstraints = True

        ' Created with the table's parameterless constructor, which runs the table's InitClass and
        ' then sets the same five settings as the DataTable-taking constructor.
        dt760_191 = New _760_191DataTable
        Me.Tables.Add(dt760_191)

    End Sub

    ''' <summary>
    ''' Part of the DataSet ShouldSerialize pattern: returning False stops designer serialization
    ''' from persisting the Tables collection, since the table is rebuilt by InitClass or from the
    ''' schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same rule for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first whose runtime type is exactly objtype.
    ''' Equals compares types and does not test inheritance, so passing GetType(_760_191DataTable)
    ''' returns the typed table, while GetType(DataTableBase) returns Nothing. A Nothing objtype
    ''' also returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tb As DataTable In Me.Tables
            If tb.GetType.Equals(objtype) Then
                ' DirectCast throws InvalidCastException if the matched table does not derive from
                ' DataTableBase. That happens when objtype is GetType(DataTable) and a plain table
                ' added by Merge matches.
                Return DirectCast(tb, DataTableBase)
            End If
        Next
        ' Reached on no match or an empty Tables collection, so callers must handle Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up again, so it is current only after
    ''' InitClass or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_191() As _760_191DataTable
        Get
            Return Me.dt760_191
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' DataSet.Clone creates an instance of the runtime type with copied schema and no rows, so
        ' the cast to ds760_191 succeeds.
        Dim cln As ds760_191 = CType(MyBase.Clone(), ds760_191)
        ' The clone's tables are new objects, so its cached table and column fields must be
        ' rebound from its own collections to match what the clone actually holds.
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region " DataTable "

    <DebuggerStepThrough()> _
    Partial Public Class _760_191DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Definizione colonne "

        ''' <summary>
        ''' Column caches, one per column name, filled only by InitVars. Each stays Nothing until
        ''' then, and also when the schema lacks that column. Groups S500 to S512 repeat one suffix
        ''' pattern with exceptions: S508 adds S508_2A, S509 to S512 have no Perc, and S512 has no
        ''' Periodo.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcTipoIns As DataColumn
        Private dcS500Anno As DataColumn
        Private dcS500Periodo As DataColumn
        Private dcS500TotSpesa As DataColumn
        Private dcS500SpesaMan As DataColumn
        Private dcS500Perc As DataColumn
        Private dcS500Detraz As DataColumn
        Private dcS500RateAnn As DataColumn
        Private dcS500RataN As DataColumn
        Private dcS500ImpRata As DataColumn
        Private dcS501Anno As DataColumn
        Private dcS501Periodo As DataColumn
        Private dcS501TotSpesa As DataColumn
        Private dcS501SpesaMan As DataColumn
        Private dcS501Perc As DataColumn
        Private dcS501Detraz As DataColumn
        Private dcS501RateAnn As DataColumn
        Private dcS501RataN As DataColumn
        Private dcS501ImpRata As DataColumn
        Private dcS502Anno As DataColumn
        Private dcS502Periodo As DataColumn
        Private dcS502TotSpesa As DataColumn
        Private dcS502SpesaMan As DataColumn
        Private dcS502Perc As DataColumn
        Private dcS502Detraz As DataColumn
        Private dcS502RateAnn As DataColumn
        Private dcS502RataN As DataColumn
        Private dcS502ImpRata As DataColumn
        Private dcS503Anno As DataColumn
        Private dcS503Periodo As DataColumn
        Private dcS503TotSpesa As DataColumn
        Private dcS503SpesaMan As DataColumn
        Private dcS503Perc As DataColumn
        Private dcS503Detraz As DataColumn
        Private dcS503RateAnn As DataColumn
        Private dcS503RataN As DataColumn
        Private dcS503ImpRata As DataColumn
        Private dcS504Anno As DataColumn
        Private dcS504Periodo As DataColumn
        Private dcS504TotSpesa As DataColumn
        Private dcS504SpesaMan As DataColumn
        Private dcS504Perc As DataColumn
        Private dcS504Detraz As DataColumn
        Private dcS504RateAnn As DataColumn
        Private dcS504RataN As DataColumn
        Private dcS504ImpRata As DataColumn
        Private dcS505Anno As DataColumn
        Private dcS505Periodo As DataColumn
        Private dcS505TotSpesa As DataColumn
        Private dcS505SpesaMan As DataColumn
        Private dcS505Perc As DataColumn
        Private dcS505Detraz As DataColumn
        Private dcS505RateAnn As DataColumn
        Private dcS505RataN As DataColumn
        Private dcS505ImpRata As DataColumn
        Private dcS506Anno As DataColumn
        Private dcS506Periodo As DataColumn
        Private dcS506TotSpesa As DataColumn
        Private dcS506SpesaMan As DataColumn
        Private dcS506Perc As DataColumn
        Private dcS506Detraz As DataColumn
        Private dcS506RateAnn As DataColumn
        Private dcS506RataN As DataColumn
        Private dcS506ImpRata As DataColumn
        Private dcS507Anno As DataColumn
        Private dcS507Periodo As DataColumn
        Private dcS507TotSpesa As DataColumn
        Private dcS507SpesaMan As DataColumn
        Private dcS507Perc As DataColumn
        Private dcS507Detraz As DataColumn
        Private dcS507RateAnn As DataColumn
        Private dcS507RataN As DataColumn
        Private dcS507ImpRata As DataColumn
        Private dcS508Anno As DataColumn
        Private dcS508Periodo As DataColumn
        Private dcS508_2A As DataColumn
        Private dcS508TotSpesa As DataColumn
        Private dcS508SpesaMan As DataColumn
        Private dcS508Perc As DataColumn
        Private dcS508Detraz As DataColumn
        Private dcS508RateAnn As DataColumn
        Private dcS508RataN As DataColumn
        Private dcS508ImpRata As DataColumn
        Private dcS509Anno As DataColumn
        Private dcS509Periodo As DataColumn
        Private dcS509TotSpesa As DataColumn
        Private dcS509SpesaMan As DataColumn
        Private dcS509Detraz As DataColumn
        Private dcS509RateAnn As DataColumn
        Private dcS509RataN As DataColumn
        Private dcS509ImpRata As DataColumn
        Private dcS510Anno As DataColumn
        Private dcS510Periodo As DataColumn
        Private dcS510TotSpesa As DataColumn
        Private dcS510SpesaMan As DataColumn
        Private dcS510Detraz As DataColumn
        Private dcS510RateAnn As DataColumn
        Private dcS510RataN As DataColumn
        Private dcS510ImpRata As DataColumn
        Private dcS511Anno As DataColumn
        Private dcS511Periodo As DataColumn
        Private dcS511TotSpesa As DataColumn
        Private dcS511SpesaMan As DataColumn
        Private dcS511Detraz As DataColumn
        Private dcS511RateAnn As DataColumn
        Private dcS511RataN As DataColumn
        Private dcS511ImpRata As DataColumn
        Private dcS512Anno As DataColumn
        Private dcS512TotSpesa As DataColumn
        Private dcS512SpesaMan As DataColumn
        Private dcS512Detraz As DataColumn
        Private dcS512RateAnn As DataColumn
        Private dcS512RataN As DataColumn
        Private dcS512ImpRata As DataColumn
        ''' <summary>
        ''' NoConvRate caches run from S501 to S512; S500 has none.
        ''' </summary>
        Private dcS501NoConvRate As DataColumn
        Private dcS502NoConvRate As DataColumn
        Private dcS503NoConvRate As DataColumn
        Private dcS504NoConvRate As DataColumn
        Private dcS505NoConvRate As DataColumn
        Private dcS506NoConvRate As DataColumn
        Private dcS507NoConvRate As DataColumn
        Private dcS508NoConvRate As DataColumn
        Private dcS509NoConvRate As DataColumn
        Private dcS510NoConvRate As DataColumn
        Private dcS511NoConvRate As DataColumn
        Private dcS512NoConvRate As DataColumn
        ''' <summary>
        ''' Aliquota caches exist only for S509 to S512, the groups that have no Perc column.
        ''' </summary>
        Private dcS509Aliquota As DataColumn
        Private dcS510Aliquota As DataColumn
        Private dcS511Aliquota As DataColumn
        Private dcS512Aliquota As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region " Gestione Tabella "

        ''' <summary>
        ''' Friend, so only code in this assembly can construct the table; other callers reach it
        ''' through the dataset's _760_191 property. The base is named "760_191", and the table's
        ''' InitClass runs before the settings below are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_191")
            InitClass()
            ' These five assignments are repeated in the other constructor. A changed value must
            ' be changed in both, or tables built by InitClass and by deserialization will differ.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Called from the dataset's deserialization constructor. It copies only table.TableName,
        ''' not columns, rows or constraints, and skips InitClass, so the table has no columns until
        ''' the dataset's Merge adds them. A Nothing table throws on the TableName access.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Rebinds every column field by name from the current Columns collection. The fields do
        ''' not follow later column changes, so this must run after any schema change; the dataset
        ''' calls it after Merge and after Clone.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcTipoIns = MyBase.Columns("TipoIns")
            ' Each S5xx group is bound in the same order as its field declarations; each lookup is
            ' independent, so the order does not affect the result.
            dcS500Anno = MyBase.Columns("S500Anno")
            dcS500Periodo = MyBase.Columns("S500Periodo")
            dcS500TotSpesa = MyBase.Columns("S500TotSpesa")
            dcS500SpesaMan = MyBase.Columns("S500SpesaMan")
            dcS500Perc = MyBase.Columns("S500Perc")
            dcS500Detraz = MyBase.Columns("S500Detraz")
            dcS500RateAnn = MyBase.Columns("S500RateAnn")
            dcS500RataN = MyBase.Columns("S500RataN")
            dcS500ImpRata = MyBase.Columns("S500ImpRata")
            dcS501Anno = MyBase.Columns("S501Anno")
            dcS501Periodo = MyBase.Columns("S501Periodo")
            dcS501TotSpesa = MyBase.Columns("S501TotSpesa")
            dcS501SpesaMan = MyBase.Columns("S501SpesaMan")
            dcS501Perc = MyBase.Columns("S501Perc")
            dcS501Detraz = MyBase.Columns("S501Detraz")
            dcS501RateAnn = MyBase.Columns("S501RateAnn")
            dcS501RataN = MyBase.Columns("S501RataN")
            dcS501ImpRata = MyBase.Columns("S501ImpRata")
            dcS502Anno = MyBase.Columns("S502Anno")
            dcS502Periodo = MyBase.Columns("S502Periodo")
            dcS502TotSpesa = MyBase.Columns("S502TotSpesa")
            dcS502SpesaMan = MyBase.Columns("S502SpesaMan")
            dcS502Perc = MyBase.Columns("S502Perc")
            dcS502Detraz = MyBase.Columns("S502Detraz")
            dcS502RateAnn = MyBase.Columns("S502RateAnn")
            dcS502RataN = MyBase.Columns("S502RataN")
            dcS502ImpRata = MyBase.Columns("S502ImpRata")
            dcS503Anno = MyBase.Columns("S503Anno")
            dcS503Periodo = MyBase.Columns("S503Periodo")
            dcS503TotSpesa = MyBase.Columns("S503TotSpesa")
            dcS503SpesaMan = MyBase.Columns("S503SpesaMan")
            dcS503Perc = MyBase.Columns("S503Perc")
            dcS503Detraz = MyBase.Columns("S503Detraz")
            dcS503RateAnn = MyBase.Columns("S503RateAnn")
            dcS503RataN = MyBase.Columns("S503RataN")
            dcS503ImpRata = MyBase.Columns("S503ImpRata")
            dcS504Anno = MyBase.Columns("S504Anno")
            dcS504Periodo = MyBase.Columns("S504Periodo")
            dcS504TotSpesa = MyBase.Columns("S504TotSpesa")
            dcS504SpesaMan = MyBase.Columns("S504SpesaMan")
            dcS504Perc = MyBase.Columns("S504Perc")
            dcS504Detraz = MyBase.Columns("S504Detraz")
            dcS504RateAnn = MyBase.Columns("S504RateAnn")
            dcS504RataN = MyBase.Columns("S504RataN")
            dcS504ImpRata = MyBase.Columns("S504ImpRata")
            dcS505Anno = MyBase.Columns("S505Anno")
            dcS505Periodo = MyBase.Columns("S505Periodo")
            dcS505TotSpesa = MyBase.Columns("S505TotSpesa")
            dcS505SpesaMan = MyBase.Columns("S505SpesaMan")
            dcS505Perc = MyBase.Columns("S505Perc")
            dcS505Detraz = MyBase.Columns("S505Detraz")
            dcS505RateAnn = MyBase.Columns("S505RateAnn")
            dcS505RataN = MyBase.Columns("S505RataN")
            dcS505ImpRata = MyBase.Columns("S505ImpRata")
            dcS506Anno = MyBase.Columns("S506Anno")
            dcS506Periodo = MyBase.Columns("S506Periodo")
            dcS506TotSpesa = MyBase.Columns("S506TotSpesa")
            dcS506SpesaMan = MyBase.Columns("S506SpesaMan")
            dcS506Perc = MyBase.Columns("S506Perc")
            dcS506Detraz = MyBase.Columns("S506Detraz")
            dcS506RateAnn = MyBase.Columns("S506RateAnn")
            dcS506RataN = MyBase.Columns("S506RataN")
            dcS506ImpRata = MyBase.Columns("S506ImpRata")
            dcS507Anno = MyBase.Columns("S507Anno")
            dcS507Periodo = MyBase.Columns("S507Periodo")
            dcS507TotSpesa = MyBase.Columns("S507TotSpesa")
            dcS507SpesaMan = MyBase.Columns("S507SpesaMan")
            dcS507Perc = MyBase.Columns("S507Perc")
            dcS507Detraz = MyBase.Columns("S507Detraz")
            dcS507RateAnn = MyBase.Columns("S507RateAnn")
            dcS507RataN = MyBase.Columns("S507RataN")
            dcS507ImpRata = MyBase.Columns("S507ImpRata")
            dcS508Anno = MyBase.Columns("S508Anno")
            dcS508Periodo = MyBase.Columns("S508Periodo")
            ' S508_2A is the one extra column in the S508 group and is bound like its neighbours.
            dcS508_2A = MyBase.Columns("S508_2A")
            dcS508TotSpesa = MyBase.Columns("S508TotSpesa")
            dcS508SpesaMan = MyBase.Columns("S508SpesaMan")
            dcS508Perc = MyBase.Columns("S508Perc")
            dcS508Detraz = MyBase.Columns("S508Detraz")
            dcS508RateAnn = MyBase.Columns("S508RateAnn")
            dcS508RataN = MyBase.Columns("S508RataN")
            dcS508ImpRata = MyBase.Columns("S508ImpRata")
            dcS509Anno = MyBase.Columns("S509Anno")
            dcS509Periodo = MyBase.Columns("S509Periodo")
            dcS509TotSpesa = MyBase.Columns("S509TotSpesa")
            dcS509SpesaMan = MyBase.Columns("S509SpesaMan")
            dcS509Detraz = MyBase.Columns("S509Detraz")
            dcS509RateAnn = MyBase.Columns("S509RateAnn")
            dcS509RataN = MyBase.Columns("S509RataN")
            dcS509ImpRata = MyBase.Columns("S509ImpRata")
            dcS510Anno = MyBase.Columns("S510Anno")
            dcS510Periodo = MyBase.Columns("S510Periodo")
            dcS510TotSpesa = MyBase.Columns("S510TotSpesa")
            dcS510SpesaMan = MyBase.Columns("S510SpesaMan")
            dcS510Detraz = MyBase.Columns("S510Detraz")
            dcS510RateAnn = MyBase.Columns("S510RateAnn")
            dcS510RataN = MyBase.Columns("S510RataN")
            dcS510ImpRata = MyBase.Columns("S510ImpRata")
            dcS511Anno = MyBase.Columns("S511Anno")
            dcS511Periodo = MyBase.Columns("S511Periodo")
            dcS511TotSpesa = MyBase.Columns("S511TotSpesa")
            dcS511SpesaMan = MyBase.Columns("S511SpesaMan")
            dcS511Detraz = MyBase.Columns("S511Detraz")
            dcS511RateAnn = MyBase.Columns("S511RateAnn")
            dcS511RataN = MyBase.Columns("S511RataN")
            dcS511ImpRata = MyBase.Columns("S511ImpRata")
            dcS512Anno = MyBase.Columns("S512Anno")
            dcS512TotSpesa = MyBase.Columns("S512TotSpesa")
            dcS512SpesaMan = MyBase.Columns("S512SpesaMan")
            dcS512Detraz = MyBase.Columns("S512Detraz")
            dcS512RateAnn = MyBase.Columns("S512RateAnn")
            dcS512RataN = MyBase.Columns("S512RataN")
            dcS512ImpRata = MyBase.Columns("S512ImpRata")
            ' The NoConvRate and Aliquota bindings come after the group blocks, matching the order
            ' of the field declarations.
            dcS501NoConvRate = MyBase.Columns("S501NoConvRate")
            dcS502NoConvRate = MyBase.Columns("S502NoConvRate")
            dcS503NoConvRate = MyBase.Columns("S503NoConvRate")
            dcS504NoConvRate = MyBase.Columns("S504NoConvRate")
            dcS505NoConvRate = MyBase.Columns("S505NoConvRate")
            dcS506NoConvRate = MyBase.Columns("S506NoConvRate")
            dcS507NoConvRate = MyBase.Columns("S507NoConvRate")
            dcS508NoConvRate = MyBase.Columns("S508NoConvRate")
            dcS509NoConvRate = MyBase.Columns("S509NoConvRate")
            dcS510NoConvRate = MyBase.Columns("S510NoConvRate")
            dcS511NoConvRate = MyBase.Columns("S511NoConvRate")
            dcS512NoConvRate = MyBase.Columns("S512NoConvRate")
            dcS509Aliquota = MyBase.Columns("S509Aliquota")
            dcS510Aliquota = MyBase.Columns("S510Aliquota")
            dcS511Aliquota = MyBase.Columns("S511Aliquota")
            dcS512Aliquota = MyBase.Columns("S512Aliquota")
            ' Binding ends with the three Sys_ columns. The method only assigns fields and adds,
            ' removes or checks no columns.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

#End Region

    End Class

#End Region

End Class
