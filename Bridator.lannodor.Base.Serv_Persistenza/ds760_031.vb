' A typed DataSet that holds one table named "760_031" and keeps a cached reference to that table
' and to each of its columns. A new instance goes through InitClass, which adds an empty typed
' table. A deserialized instance is rebuilt from the "XmlSchema" entry: the typed table is added
' first, Merge then supplies its columns, and InitVars binds the cached fields. InitVars looks up
' the table by name and then has the table look up each column by name, so the cached fields stay
' valid only while those names match the schema. Clone repeats InitVars so the copy points at its
' own table.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Resources

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Partial Public Class ds760_031
    Inherits DataSetBase

#Region " TableAdapters "

#End Region

#Region " DataTable Source "

    ''' <summary>
    ''' The single table this DataSet exposes. InitClass creates it and InitVars re-reads it from
    ''' Tables. It is Nothing when no table named "760_031" exists after deserialization.
    ''' </summary>
    Private dt760_031 As _760_031DataTable

#End Region

#Region "Strongly typed collection"

#Region "TipiDB"
    Public Sub New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It rebuilds the table from an XML schema string rather than
    ''' from a serialized Tables property, since ShouldSerializeTables returns False.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' SerializationInfo.GetValue throws when the "XmlSchema" entry is absent, so the Else
        ' branch below runs only when the entry exists but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' If the schema has no table named "760_031", no typed table is added. Merge below
            ' then brings in whatever tables the schema has as plain DataTables, and InitVars
            ' leaves dt760_031 as Nothing.
            If (Not (ds.Tables("760_031")) Is Nothing) Then
                ' The copy constructor takes only the table name, so this table starts with no
                ' columns. Merge fills them in by matching the name.
                Me.Tables.Add(New _760_031DataTable(ds.Tables("760_031")))
            End If

            Me.DataSetName = ds.DataSetName
            ' Taken from the schema instead of forced to True as InitClass does, so a deserialized
            ' set keeps the sender's setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge add the schema's columns to the matching typed
            ' table, and add any other schema tables, which would otherwise be left out. The
            ' source set was filled only by ReadXmlSchema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge, because only after Merge do the columns exist for the table's
            ' InitVars to look up; called earlier, every column field would stay Nothing.
            Me.InitVars()
        Else
            Me.InitClass()
        End If

        ' Runs in both branches, after the tables are in place.
        Me.GetSerializationData(info, context)

    End Sub
    ''' <summary>
    ''' Rebinds the cached table field, then the table's column fields. Clone and the
    ''' deserialization constructor call it whenever Tables was filled without going through
    ''' InitClass.
    ''' </summary>
    Friend Sub InitVars()

        ' The name lookup yields Nothing for an absent table. A table with that name but another
        ' runtime type would make this CType throw InvalidCastException.
        Me.dt760_031 = CType(Me.Tables("760_031"), _760_031DataTable)

        ' Guards the nested call so that a set without this table still deserializes, just with a
        ' Nothing property.
        If Not (Me.dt760_031 Is Nothing) Then
            Me.dt760_031.InitVars()
        End If

    End Sub
    ''' <summary>
    ''' Setup for a freshly constructed set: fixed name, constraints enforced, and one typed table
    ''' added through the table's parameterless constructor.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_031"
        Me.EnforceConstraints = True

        ' The parameterless table constructor runs the table's own InitClass before the database
        ' properties are set.
        Me.dt760_031 = New _760_031DataTable()
        Me.Tables.Add(Me.dt760_031)

    End Sub
    ''' <summary>
    ''' Returning False keeps Tables out of property-based serialization. The table travels instead
    ''' as the XmlSchema string read back by the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean

        Return False

    End Function
    ''' <summary>
    ''' Same for Relations. This set defines no relations of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function

    ''' <summary>
    ''' Matches the exact runtime type of each table, so a table of a derived type is not found
    ''' by bridator base type. Returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim obj As System.Data.DataTable
        ' Example: passing GetType(_760_031DataTable) returns the one typed table, while passing
        ' GetType(DataTableBase) returns Nothing, because `Is` compares exact types.
        For Each obj In Me.Tables
            If obj.GetType Is objtype Then
                ' A match on a type not derived from DataTableBase, such as GetType(DataTable)
                ' against a plain table added by Merge, would make this cast throw instead of
                ' returning.
                Return CType(obj, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field and does no lookup, so it reflects Tables only as of the last
    ''' InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_031() As _760_031DataTable
        Get
            Return Me.dt760_031
        End Get
    End Property

    ''' <summary>
    ''' The clone has bridator own Tables collection, so InitVars runs on it to bind bridator cached
    ''' fields to bridator own tables instead of leaving them unset.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        ' The cast relies on the base Clone returning an object of this same derived type.
        Dim cln As ds760_031 = CType(MyBase.Clone, ds760_031)
        cln.InitVars()
        Return cln

    End Function

#End Region

#End Region

    <DebuggerStepThrough()> _
    Partial Public Class _760_031DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached DataColumn per named column, filled only by InitVars. Each field is Nothing
        ''' until then, or when its name is absent from Columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_EC As DataColumn
        Private dcAffranca As DataColumn
        Private dcTipoInsSezI As DataColumn
        ''' <summary>
        ''' Groups EC1 to EC18 each have the same five columns: EccPreg, Dec, ValCiv, ValFis and
        ''' EccResidua, 90 fields in all.
        ''' </summary>
        Private dcEC1_EccPreg As DataColumn
        Private dcEC1_Dec As DataColumn
        Private dcEC1_ValCiv As DataColumn
        Private dcEC1_ValFis As DataColumn
        Private dcEC1_EccResidua As DataColumn
        Private dcEC2_EccPreg As DataColumn
        Private dcEC2_Dec As DataColumn
        Private dcEC2_ValCiv As DataColumn
        Private dcEC2_ValFis As DataColumn
        Private dcEC2_EccResidua As DataColumn
        Private dcEC3_EccPreg As DataColumn
        Private dcEC3_Dec As DataColumn
        Private dcEC3_ValCiv As DataColumn
        Private dcEC3_ValFis As DataColumn
        Private dcEC3_EccResidua As DataColumn
        Private dcEC4_EccPreg As DataColumn
        Private dcEC4_Dec As DataColumn
        Private dcEC4_ValCiv As DataColumn
        Private dcEC4_ValFis As DataColumn
        Private dcEC4_EccResidua As DataColumn
        Private dcEC5_EccPreg As DataColumn
        Private dcEC5_Dec As DataColumn
        Private dcEC5_ValCiv As DataColumn
        Private dcEC5_ValFis As DataColumn
        Private dcEC5_EccResidua As DataColumn
        Private dcEC6_EccPreg As DataColumn
        Private dcEC6_Dec As DataColumn
        Private dcEC6_ValCiv As DataColumn
        Private dcEC6_ValFis As DataColumn
        Private dcEC6_EccResidua As DataColumn
        Private dcEC7_EccPreg As DataColumn
        Private dcEC7_Dec As DataColumn
        Private dcEC7_ValCiv As DataColumn
        Private dcEC7_ValFis As DataColumn
        Private dcEC7_EccResidua As DataColumn
        Private dcEC8_EccPreg As DataColumn
        Private dcEC8_Dec As DataColumn
        Private dcEC8_ValCiv As DataColumn
        Private dcEC8_ValFis As DataColumn
        Private dcEC8_EccResidua As DataColumn
        Private dcEC9_EccPreg As DataColumn
        Private dcEC9_Dec As DataColumn
        Private dcEC9_ValCiv As DataColumn
        Private dcEC9_ValFis As DataColumn
        Private dcEC9_EccResidua As DataColumn
        Private dcEC10_EccPreg As DataColumn
        Private dcEC10_Dec As DataColumn
        Private dcEC10_ValCiv As DataColumn
        Private dcEC10_ValFis As DataColumn
        Private dcEC10_EccResidua As DataColumn
        Private dcEC11_EccPreg As DataColumn
        Private dcEC11_Dec As DataColumn
        Private dcEC11_ValCiv As DataColumn
        Private dcEC11_ValFis As DataColumn
        Private dcEC11_EccResidua As DataColumn
        Private dcEC12_EccPreg As DataColumn
        Private dcEC12_Dec As DataColumn
        Private dcEC12_ValCiv As DataColumn
        Private dcEC12_ValFis As DataColumn
        Private dcEC12_EccResidua As DataColumn
        Private dcEC13_EccPreg As DataColumn
        Private dcEC13_Dec As DataColumn
        Private dcEC13_ValCiv As DataColumn
        Private dcEC13_ValFis As DataColumn
        Private dcEC13_EccResidua As DataColumn
        Private dcEC14_EccPreg As DataColumn
        Private dcEC14_Dec As DataColumn
        Private dcEC14_ValCiv As DataColumn
        Private dcEC14_ValFis As DataColumn
        Private dcEC14_EccResidua As DataColumn
        Private dcEC15_EccPreg As DataColumn
        Private dcEC15_Dec As DataColumn
        Private dcEC15_ValCiv As DataColumn
        Private dcEC15_ValFis As DataColumn
        Private dcEC15_EccResidua As DataColumn
        Private dcEC16_EccPreg As DataColumn
        Private dcEC16_Dec As DataColumn
        Private dcEC16_ValCiv As DataColumn
        Private dcEC16_ValFis As DataColumn
        Private dcEC16_EccResidua As DataColumn
        Private dcEC17_EccPreg As DataColumn
        Private dcEC17_Dec As DataColumn
        Private dcEC17_ValCiv As DataColumn
        Private dcEC17_ValFis As DataColumn
        Private dcEC17_EccResidua As DataColumn
        Private dcEC18_EccPreg As DataColumn
        Private dcEC18_Dec As DataColumn
        Private dcEC18_ValCiv As DataColumn
        Private dcEC18_ValFis As DataColumn
        Private dcEC18_EccResidua As DataColumn
        ''' <summary>
        ''' The total group spells its last column "EccResid", not "EccResidua" as in the EC groups.
        ''' The lookup in InitVars uses the same short spelling.
        ''' </summary>
        Private dcTotSezIII__EccPreg As DataColumn
        Private dcTotSezIII__Dec As DataColumn
        Private dcTotSezIII__ValCiv As DataColumn
        Private dcTotSezIII__ValFis As DataColumn
        Private dcTotSezIII__EccResid As DataColumn
        Private dcImpoBeniCedDiCui As DataColumn
        Private dcImpSostCorr As DataColumn
        Private dcImpSostIres As DataColumn
        Private dcDiCuiRidRate As DataColumn
        ''' <summary>
        ''' Bar columns exist only for groups 1 to 6, 8 to 11 and 13 to 18, and Man columns only for
        ''' 8 to 11 and 13 to 18. Groups 7 and 12 have neither, and 1 to 6 have no Man.
        ''' </summary>
        Private dcEC1_Bar As DataColumn
        Private dcEC2_Bar As DataColumn
        Private dcEC3_Bar As DataColumn
        Private dcEC4_Bar As DataColumn
        Private dcEC5_Bar As DataColumn
        Private dcEC6_Bar As DataColumn
        Private dcMarchi_EccRes As DataColumn
        Private dcAvviam_EccRes As DataColumn
        Private dcEC8_Man As DataColumn
        Private dcEC9_Man As DataColumn
        Private dcEC10_Man As DataColumn
        Private dcEC11_Man As DataColumn
        Private dcEC8_Bar As DataColumn
        Private dcEC9_Bar As DataColumn
        Private dcEC10_Bar As DataColumn
        Private dcEC11_Bar As DataColumn
        Private dcEC13_Man As DataColumn
        Private dcEC14_Man As DataColumn
        Private dcEC15_Man As DataColumn
        Private dcEC16_Man As DataColumn
        Private dcEC17_Man As DataColumn
        Private dcEC18_Man As DataColumn
        Private dcEC13_Bar As DataColumn
        Private dcEC14_Bar As DataColumn
        Private dcEC15_Bar As DataColumn
        Private dcEC16_Bar As DataColumn
        Private dcEC17_Bar As DataColumn
        Private dcEC18_Bar As DataColumn
        Private dcForzaDati As DataColumn
        ''' <summary>
        ''' The Sys_ columns are bound like every other column. Nothing in this class gives them
        ''' special handling.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass for a new, empty set. It builds the columns through
        ''' InitClass before the base properties are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_031")
            Me.InitClass()
            ' These five assignments are repeated verbatim in the copy constructor, so a changed
            ' value must be changed in both places.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used during deserialization. It copies only the source table's name and does not call
        ''' InitClass, so the table has no columns until the DataSet's Merge adds them.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Keeping the source name matters, because Merge and the DataSet's InitVars both find
            ' this table by name.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' DataColumnCollection's string indexer returns Nothing for a name it does not hold. A
        ''' column missing from the schema therefore leaves bridator field Nothing instead of raising
        ''' an error here; the failure shows up only where that field is used.
        ''' </summary>
        Friend Sub InitVars()

            ' The DataSet's InitVars calls this after Merge or Clone. Each lookup is by exact
            ' column name, so a renamed column must be renamed both in the schema and here.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalc_EC = Me.Columns("Calc_EC")
            Me.dcAffranca = Me.Columns("Affranca")
            Me.dcTipoInsSezI = Me.Columns("TipoInsSezI")
            ' Lines follow the same order as the field declarations, five per EC group. A new
            ' column needs both a field above and a matching line here.
            Me.dcEC1_EccPreg = Me.Columns("EC1_EccPreg")
            Me.dcEC1_Dec = Me.Columns("EC1_Dec")
            Me.dcEC1_ValCiv = Me.Columns("EC1_ValCiv")
            Me.dcEC1_ValFis = Me.Columns("EC1_ValFis")
            Me.dcEC1_EccResidua = Me.Columns("EC1_EccResidua")
            Me.dcEC2_EccPreg = Me.Columns("EC2_EccPreg")
            Me.dcEC2_Dec = Me.Columns("EC2_Dec")
            Me.dcEC2_ValCiv = Me.Columns("EC2_ValCiv")
            Me.dcEC2_ValFis = Me.Columns("EC2_ValFis")
            Me.dcEC2_EccResidua = Me.Columns("EC2_EccResidua")
            Me.dcEC3_EccPreg = Me.Columns("EC3_EccPreg")
            Me.dcEC3_Dec = Me.Columns("EC3_Dec")
            Me.dcEC3_ValCiv = Me.Columns("EC3_ValCiv")
            Me.dcEC3_ValFis = Me.Columns("EC3_ValFis")
            Me.dcEC3_EccResidua = Me.Columns("EC3_EccResidua")
            Me.dcEC4_EccPreg = Me.Columns("EC4_EccPreg")
            Me.dcEC4_Dec = Me.Columns("EC4_Dec")
            Me.dcEC4_ValCiv = Me.Columns("EC4_ValCiv")
            Me.dcEC4_ValFis = Me.Columns("EC4_ValFis")
            Me.dcEC4_EccResidua = Me.Columns("EC4_EccResidua")
            Me.dcEC5_EccPreg = Me.Columns("EC5_EccPreg")
            Me.dcEC5_Dec = Me.Columns("EC5_Dec")
            Me.dcEC5_ValCiv = Me.Columns("EC5_ValCiv")
            Me.dcEC5_ValFis = Me.Columns("EC5_ValFis")
            Me.dcEC5_EccResidua = Me.Columns("EC5_EccResidua")
            Me.dcEC6_EccPreg = Me.Columns("EC6_EccPreg")
            Me.dcEC6_Dec = Me.Columns("EC6_Dec")
            Me.dcEC6_ValCiv = Me.Columns("EC6_ValCiv")
            Me.dcEC6_ValFis = Me.Columns("EC6_ValFis")
            Me.dcEC6_EccResidua = Me.Columns("EC6_EccResidua")
            Me.dcEC7_EccPreg = Me.Columns("EC7_EccPreg")
            Me.dcEC7_Dec = Me.Columns("EC7_Dec")
            Me.dcEC7_ValCiv = Me.Columns("EC7_ValCiv")
            Me.dcEC7_ValFis = Me.Columns("EC7_ValFis")
            Me.dcEC7_EccResidua = Me.Columns("EC7_EccResidua")
            Me.dcEC8_EccPreg = Me.Columns("EC8_EccPreg")
            Me.dcEC8_Dec = Me.Columns("EC8_Dec")
            Me.dcEC8_ValCiv = Me.Columns("EC8_ValCiv")
            Me.dcEC8_ValFis = Me.Columns("EC8_ValFis")
            Me.dcEC8_EccResidua = Me.Columns("EC8_EccResidua")
            Me.dcEC9_EccPreg = Me.Columns("EC9_EccPreg")
            Me.dcEC9_Dec = Me.Columns("EC9_Dec")
            Me.dcEC9_ValCiv = Me.Columns("EC9_ValCiv")
            Me.dcEC9_ValFis = Me.Columns("EC9_ValFis")
            Me.dcEC9_EccResidua = Me.Columns("EC9_EccResidua")
            Me.dcEC10_EccPreg = Me.Columns("EC10_EccPreg")
            Me.dcEC10_Dec = Me.Columns("EC10_Dec")
            Me.dcEC10_ValCiv = Me.Columns("EC10_ValCiv")
            Me.dcEC10_ValFis = Me.Columns("EC10_ValFis")
            Me.dcEC10_EccResidua = Me.Columns("EC10_EccResidua")
            Me.dcEC11_EccPreg = Me.Columns("EC11_EccPreg")
            Me.dcEC11_Dec = Me.Columns("EC11_Dec")
            Me.dcEC11_ValCiv = Me.Columns("EC11_ValCiv")
            Me.dcEC11_ValFis = Me.Columns("EC11_ValFis")
            Me.dcEC11_EccResidua = Me.Columns("EC11_EccResidua")
            Me.dcEC12_EccPreg = Me.Columns("EC12_EccPreg")
            Me.dcEC12_Dec = Me.Columns("EC12_Dec")
            Me.dcEC12_ValCiv = Me.Columns("EC12_ValCiv")
            Me.dcEC12_ValFis = Me.Columns("EC12_ValFis")
            Me.dcEC12_EccResidua = Me.Columns("EC12_EccResidua")
            Me.dcEC13_EccPreg = Me.Columns("EC13_EccPreg")
            Me.dcEC13_Dec = Me.Columns("EC13_Dec")
            Me.dcEC13_ValCiv = Me.Columns("EC13_ValCiv")
            Me.dcEC13_ValFis = Me.Columns("EC13_ValFis")
            Me.dcEC13_EccResidua = Me.Columns("EC13_EccResidua")
            Me.dcEC14_EccPreg = Me.Columns("EC14_EccPreg")
            Me.dcEC14_Dec = Me.Columns("EC14_Dec")
            Me.dcEC14_ValCiv = Me.Columns("EC14_ValCiv")
            Me.dcEC14_ValFis = Me.Columns("EC14_ValFis")
            Me.dcEC14_EccResidua = Me.Columns("EC14_EccResidua")
            Me.dcEC15_EccPreg = Me.Columns("EC15_EccPreg")
            Me.dcEC15_Dec = Me.Columns("EC15_Dec")
            Me.dcEC15_ValCiv = Me.Columns("EC15_ValCiv")
            Me.dcEC15_ValFis = Me.Columns("EC15_ValFis")
            Me.dcEC15_EccResidua = Me.Columns("EC15_EccResidua")
            Me.dcEC16_EccPreg = Me.Columns("EC16_EccPreg")
            Me.dcEC16_Dec = Me.Columns("EC16_Dec")
            Me.dcEC16_ValCiv = Me.Columns("EC16_ValCiv")
            Me.dcEC16_ValFis = Me.Columns("EC16_ValFis")
            Me.dcEC16_EccResidua = Me.Columns("EC16_EccResidua")
            Me.dcEC17_EccPreg = Me.Columns("EC17_EccPreg")
            Me.dcEC17_Dec = Me.Columns("EC17_Dec")
            Me.dcEC17_ValCiv = Me.Columns("EC17_ValCiv")
            Me.dcEC17_ValFis = Me.Columns("EC17_ValFis")
            Me.dcEC17_EccResidua = Me.Columns("EC17_EccResidua")
            Me.dcEC18_EccPreg = Me.Columns("EC18_EccPreg")
            Me.dcEC18_Dec = Me.Columns("EC18_Dec")
            Me.dcEC18_ValCiv = Me.Columns("EC18_ValCiv")
            Me.dcEC18_ValFis = Me.Columns("EC18_ValFis")
            Me.dcEC18_EccResidua = Me.Columns("EC18_EccResidua")
            ' These names must match the schema exactly, including the double underscore and the
            ' short "EccResid" ending. Otherwise the fields stay Nothing.
            Me.dcTotSezIII__EccPreg = Me.Columns("TotSezIII__EccPreg")
            Me.dcTotSezIII__Dec = Me.Columns("TotSezIII__Dec")
            Me.dcTotSezIII__ValCiv = Me.Columns("TotSezIII__ValCiv")
            Me.dcTotSezIII__ValFis = Me.Columns("TotSezIII__ValFis")
            Me.dcTotSezIII__EccResid = Me.Columns("TotSezIII__EccResid")
            Me.dcImpoBeniCedDiCui = Me.Columns("ImpoBeniCedDiCui")
            Me.dcImpSostCorr = Me.Columns("ImpSostCorr")
            Me.dcImpSostIres = Me.Columns("ImpSostIres")
            Me.dcDiCuiRidRate = Me.Columns("DiCuiRidRate")
            ' Bar and Man columns are bound only for the groups that declare them, and groups 7
            ' and 12 are skipped, matching the fields above.
            Me.dcEC1_Bar = Me.Columns("EC1_Bar")
            Me.dcEC2_Bar = Me.Columns("EC2_Bar")
            Me.dcEC3_Bar = Me.Columns("EC3_Bar")
            Me.dcEC4_Bar = Me.Columns("EC4_Bar")
            Me.dcEC5_Bar = Me.Columns("EC5_Bar")
            Me.dcEC6_Bar = Me.Columns("EC6_Bar")
            Me.dcMarchi_EccRes = Me.Columns("Marchi_EccRes")
            Me.dcAvviam_EccRes = Me.Columns("Avviam_EccRes")
            Me.dcEC8_Man = Me.Columns("EC8_Man")
            Me.dcEC9_Man = Me.Columns("EC9_Man")
            Me.dcEC10_Man = Me.Columns("EC10_Man")
            Me.dcEC11_Man = Me.Columns("EC11_Man")
            Me.dcEC8_Bar = Me.Columns("EC8_Bar")
            Me.dcEC9_Bar = Me.Columns("EC9_Bar")
            Me.dcEC10_Bar = Me.Columns("EC10_Bar")
            Me.dcEC11_Bar = Me.Columns("EC11_Bar")
            Me.dcEC13_Man = Me.Columns("EC13_Man")
            Me.dcEC14_Man = Me.Columns("EC14_Man")
            Me.dcEC15_Man = Me.Columns("EC15_Man")
            Me.dcEC16_Man = Me.Columns("EC16_Man")
            Me.dcEC17_Man = Me.Columns("EC17_Man")
            Me.dcEC18_Man = Me.Columns("EC18_Man")
            Me.dcEC13_Bar = Me.Columns("EC13_Bar")
            Me.dcEC14_Bar = Me.Columns("EC14_Bar")
            Me.dcEC15_Bar = Me.Columns("EC15_Bar")
            Me.dcEC16_Bar = Me.Columns("EC16_Bar")
            Me.dcEC17_Bar = Me.Columns("EC17_Bar")
            Me.dcEC18_Bar = Me.Columns("EC18_Bar")
            ' The last four lookups bind the flag and Sys_ columns. Like all the others, a missing
            ' name leaves the field Nothing without raising an error.
            Me.dcForzaDati = Me.Columns("ForzaDati")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

    End Class

End Class
