' Defines a typed data set that holds one table named "760_138", and a nested typed table that
' caches one DataColumn field per expected column name. A new instance builds that table through
' InitClass. A deserialized instance rebuilds it from the schema string in the serialization data,
' merges that schema in, and only then calls InitVars, so the data set's table field and the
' table's column fields are looked up by name. Clone repeats the binding on the copy. Whenever the
' table or its columns change, InitVars must run again, or the cached fields keep stale references
' or stay Nothing.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml

<Serializable(), _
 DebuggerStepThrough()> _
Partial Public Class ds760_138
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the "760_138" table, set by InitClass or InitVars; it stays
    ''' Nothing after deserialization when the schema holds no table by that name.
    ''' </summary>
    Private dt760_138 As _760_138DataTable

#Region " Codice Automatico "

#Region " Costructors "

    ''' <summary>
    ''' Default construction: the base is initialised first, then InitClass adds the one typed
    ''' table, so the property below is usable at once.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    'Ridefinizione metodi con codice standard

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' GetValue throws a SerializationException if no "XmlSchema" entry exists; a Nothing value
        ' instead selects the default-structure branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim dsTemp As DataSet = New DataSet
            ' The schema is parsed into a throwaway DataSet, so only table and column definitions
            ' are read here, not rows.
            dsTemp.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (dsTemp.Tables("760_138") Is Nothing) Then
                ' The typed wrapper receives only the table name from the schema; its columns
                ' arrive through the Merge below, which matches the table by that name.
                Me.Tables.Add(New _760_138DataTable(dsTemp.Tables("760_138")))
            End If
            Me.DataSetName = dsTemp.DataSetName
            ' The name and constraint flag are copied before merging so the typed set carries the
            ' same settings as the serialized one.
            Me.EnforceConstraints = dsTemp.EnforceConstraints
            ' With MissingSchemaAction.Add, every column in the parsed schema that the typed table
            ' lacks is added to it, and any other table in the schema is added as a plain
            ' DataTable.
            Me.Merge(dsTemp, False, System.Data.MissingSchemaAction.Add)
            ' Binding must follow the Merge; called earlier, every column lookup would find
            ' nothing and the fields would be Nothing.
            Me.InitVars()
        Else
            ' Without a schema in the stream, the data set is built with bridator default structure, as
            ' a new instance would be.
            Me.InitClass()
        End If
        ' Rows are read from the serialization data only after the tables have their final shape,
        ' so the values land in the merged columns.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

    ''' <summary>
    ''' Looks the table up by name. The CType throws InvalidCastException if a table named "760_138"
    ''' exists but is not the typed class; a missing table leaves the field Nothing and skips column
    ''' binding.
    ''' </summary>
    Friend Sub InitVars()
        dt760_138 = CType(Me.Tables("760_138"), _760_138DataTable)
        If Not (dt760_138 Is Nothing) Then
            dt760_138.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default structure: the typed table's parameterless constructor runs its own
    ''' setup, and adding it to Tables makes it visible to name lookups such as InitVars.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_138"
        Me.EnforceConstraints = True
        dt760_138 = New _760_138DataTable
        Me.Tables.Add(dt760_138)
    End Sub

    ''' <summary>
    ''' The typed class rebuilds bridator own table in bridator constructors, so the Tables collection is not
    ''' written out again on bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The data set defines no relations, so the Relations collection is likewise not written out.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly; a subclass or base type
    ''' does not match. If no table matches, including on an empty Tables collection, the result is
    ''' Nothing. If objtype names a type not derived from DataTableBase, the cast throws.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next dt
        Return Nothing
    End Function

    ' Gestione tabella
    Public ReadOnly Property _760_138() As _760_138DataTable
        Get
            ' Returns the cached field, not a fresh lookup, so it reflects the last InitClass or
            ' InitVars call and may be Nothing.
            Return dt760_138
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone yields a ds760_138 copy, and InitVars rebinds the copy's table field and column
    ''' fields to the copy's own "760_138" table by name.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_138 = CType(MyBase.Clone(), ds760_138)
        cln.InitVars()
        Return cln
    End Function

#End Region

#Region "Table"

    <DebuggerStepThrough()> _
    Partial Public Class _760_138DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region " Codice Automatico "

        ''' <summary>
        ''' Each field caches the column whose name follows the dc prefix; all are Nothing until
        ''' InitVars runs. The S509 to S512 groups have an Aliquota column in place of Perc, S512
        ''' also has no Periodo, and NoConvRate exists only for S501 to S512.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcProvenienza As DataColumn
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
        Private dcS508_2A As DataColumn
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
        Private dcS509Aliquota As DataColumn
        Private dcS510Aliquota As DataColumn
        Private dcS511Aliquota As DataColumn
        Private dcS512Aliquota As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' Used when the data set builds its default structure: the table's own InitClass runs
        ''' first, then five metadata properties are set to fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_138")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used on deserialization: only the source table's name is taken, not its columns or rows,
        ''' which are supplied by the later Merge. The metadata values match the other constructor,
        ''' so keep both in step when changing either.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
#Region " Codice Automatico "

        ''' <summary>
        ''' DataColumnCollection's string indexer returns Nothing when no column has the name, so
        ''' any column absent from the current schema leaves its field Nothing rather than failing.
        ''' Call this only after the columns exist, as the deserializing constructor and Clone do.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalcolo = Me.Columns("Calcolo")
            dcProvenienza = Me.Columns("Provenienza")
            dcS500Anno = Me.Columns("S500Anno")
            dcS500Periodo = Me.Columns("S500Periodo")
            dcS500TotSpesa = Me.Columns("S500TotSpesa")
            dcS500SpesaMan = Me.Columns("S500SpesaMan")
            dcS500Perc = Me.Columns("S500Perc")
            dcS500Detraz = Me.Columns("S500Detraz")
            dcS500RateAnn = Me.Columns("S500RateAnn")
            dcS500RataN = Me.Columns("S500RataN")
            dcS500ImpRata = Me.Columns("S500ImpRata")
            dcS501Anno = Me.Columns("S501Anno")
            dcS501Periodo = Me.Columns("S501Periodo")
            dcS501TotSpesa = Me.Columns("S501TotSpesa")
            dcS501SpesaMan = Me.Columns("S501SpesaMan")
            dcS501Perc = Me.Columns("S501Perc")
            dcS501Detraz = Me.Columns("S501Detraz")
            dcS501RateAnn = Me.Columns("S501RateAnn")
            dcS501RataN = Me.Columns("S501RataN")
            dcS501ImpRata = Me.Columns("S501ImpRata")
            dcS502Anno = Me.Columns("S502Anno")
            dcS502Periodo = Me.Columns("S502Periodo")
            dcS502TotSpesa = Me.Columns("S502TotSpesa")
            dcS502SpesaMan = Me.Columns("S502SpesaMan")
            dcS502Perc = Me.Columns("S502Perc")
            dcS502Detraz = Me.Columns("S502Detraz")
            dcS502RateAnn = Me.Columns("S502RateAnn")
            dcS502RataN = Me.Columns("S502RataN")
            dcS502ImpRata = Me.Columns("S502ImpRata")
            dcS503Anno = Me.Columns("S503Anno")
            dcS503Periodo = Me.Columns("S503Periodo")
            dcS503TotSpesa = Me.Columns("S503TotSpesa")
            dcS503SpesaMan = Me.Columns("S503SpesaMan")
            dcS503Perc = Me.Columns("S503Perc")
            dcS503Detraz = Me.Columns("S503Detraz")
            dcS503RateAnn = Me.Columns("S503RateAnn")
            dcS503RataN = Me.Columns("S503RataN")
            dcS503ImpRata = Me.Columns("S503ImpRata")
            dcS504Anno = Me.Columns("S504Anno")
            dcS504Periodo = Me.Columns("S504Periodo")
            dcS504TotSpesa = Me.Columns("S504TotSpesa")
            dcS504SpesaMan = Me.Columns("S504SpesaMan")
            dcS504Perc = Me.Columns("S504Perc")
            dcS504Detraz = Me.Columns("S504Detraz")
            dcS504RateAnn = Me.Columns("S504RateAnn")
            dcS504RataN = Me.Columns("S504RataN")
            dcS504ImpRata = Me.Columns("S504ImpRata")
            dcS505Anno = Me.Columns("S505Anno")
            dcS505Periodo = Me.Columns("S505Periodo")
            dcS505TotSpesa = Me.Columns("S505TotSpesa")
            dcS505SpesaMan = Me.Columns("S505SpesaMan")
            dcS505Perc = Me.Columns("S505Perc")
            dcS505Detraz = Me.Columns("S505Detraz")
            dcS505RateAnn = Me.Columns("S505RateAnn")
            dcS505RataN = Me.Columns("S505RataN")
            dcS505ImpRata = Me.Columns("S505ImpRata")
            dcS506Anno = Me.Columns("S506Anno")
            dcS506Periodo = Me.Columns("S506Periodo")
            dcS506TotSpesa = Me.Columns("S506TotSpesa")
            dcS506SpesaMan = Me.Columns("S506SpesaMan")
            dcS506Perc = Me.Columns("S506Perc")
            dcS506Detraz = Me.Columns("S506Detraz")
            dcS506RateAnn = Me.Columns("S506RateAnn")
            dcS506RataN = Me.Columns("S506RataN")
            dcS506ImpRata = Me.Columns("S506ImpRata")
            dcS507Anno = Me.Columns("S507Anno")
            dcS507Periodo = Me.Columns("S507Periodo")
            dcS507TotSpesa = Me.Columns("S507TotSpesa")
            dcS507SpesaMan = Me.Columns("S507SpesaMan")
            dcS507Perc = Me.Columns("S507Perc")
            dcS507Detraz = Me.Columns("S507Detraz")
            dcS507RateAnn = Me.Columns("S507RateAnn")
            dcS507RataN = Me.Columns("S507RataN")
            dcS507ImpRata = Me.Columns("S507ImpRata")
            dcS508Anno = Me.Columns("S508Anno")
            dcS508Periodo = Me.Columns("S508Periodo")
            dcS508TotSpesa = Me.Columns("S508TotSpesa")
            dcS508SpesaMan = Me.Columns("S508SpesaMan")
            dcS508Perc = Me.Columns("S508Perc")
            dcS508Detraz = Me.Columns("S508Detraz")
            dcS508RateAnn = Me.Columns("S508RateAnn")
            dcS508RataN = Me.Columns("S508RataN")
            dcS508ImpRata = Me.Columns("S508ImpRata")
            dcS509Anno = Me.Columns("S509Anno")
            dcS509Periodo = Me.Columns("S509Periodo")
            dcS509TotSpesa = Me.Columns("S509TotSpesa")
            dcS509SpesaMan = Me.Columns("S509SpesaMan")
            dcS509Detraz = Me.Columns("S509Detraz")
            dcS509RateAnn = Me.Columns("S509RateAnn")
            dcS509RataN = Me.Columns("S509RataN")
            dcS509ImpRata = Me.Columns("S509ImpRata")
            dcS510Anno = Me.Columns("S510Anno")
            dcS510Periodo = Me.Columns("S510Periodo")
            dcS510TotSpesa = Me.Columns("S510TotSpesa")
            dcS510SpesaMan = Me.Columns("S510SpesaMan")
            dcS510Detraz = Me.Columns("S510Detraz")
            dcS510RateAnn = Me.Columns("S510RateAnn")
            dcS510RataN = Me.Columns("S510RataN")
            dcS510ImpRata = Me.Columns("S510ImpRata")
            dcS511Anno = Me.Columns("S511Anno")
            dcS511Periodo = Me.Columns("S511Periodo")
            dcS511TotSpesa = Me.Columns("S511TotSpesa")
            dcS511SpesaMan = Me.Columns("S511SpesaMan")
            dcS511Detraz = Me.Columns("S511Detraz")
            dcS511RateAnn = Me.Columns("S511RateAnn")
            dcS511RataN = Me.Columns("S511RataN")
            dcS511ImpRata = Me.Columns("S511ImpRata")
            dcS512Anno = Me.Columns("S512Anno")
            dcS512TotSpesa = Me.Columns("S512TotSpesa")
            dcS512SpesaMan = Me.Columns("S512SpesaMan")
            dcS512Detraz = Me.Columns("S512Detraz")
            dcS512RateAnn = Me.Columns("S512RateAnn")
            dcS512RataN = Me.Columns("S512RataN")
            dcS512ImpRata = Me.Columns("S512ImpRata")
            ' This column lies outside the per-group naming pattern above and is bound by its
            ' exact name.
            dcS508_2A = Me.Columns("S508_2A")
            dcS501NoConvRate = Me.Columns("S501NoConvRate")
            dcS502NoConvRate = Me.Columns("S502NoConvRate")
            dcS503NoConvRate = Me.Columns("S503NoConvRate")
            dcS504NoConvRate = Me.Columns("S504NoConvRate")
            dcS505NoConvRate = Me.Columns("S505NoConvRate")
            dcS506NoConvRate = Me.Columns("S506NoConvRate")
            dcS507NoConvRate = Me.Columns("S507NoConvRate")
            dcS508NoConvRate = Me.Columns("S508NoConvRate")
            dcS509NoConvRate = Me.Columns("S509NoConvRate")
            dcS510NoConvRate = Me.Columns("S510NoConvRate")
            dcS511NoConvRate = Me.Columns("S511NoConvRate")
            dcS512NoConvRate = Me.Columns("S512NoConvRate")
            dcS509Aliquota = Me.Columns("S509Aliquota")
            dcS510Aliquota = Me.Columns("S510Aliquota")
            dcS511Aliquota = Me.Columns("S511Aliquota")
            dcS512Aliquota = Me.Columns("S512Aliquota")
            ' The three Sys_ columns are bound last, like the others, purely by name.
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

#End Region

    End Class

#End Region

End Class
