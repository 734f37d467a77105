' Defines a typed DataSet holding one table named "760_085", whose nested typed table class keeps
' a private DataColumn field for each column and binds those fields by column name. A new instance
' is built through InitClass, which adds an empty typed table. A deserialized instance instead
' rebuilds its table from an XML schema string stored in the SerializationInfo and merges it in.
' Either way the cached table field ends up pointing at the table held in Tables, or at Nothing if
' there is none. InitVars must run again whenever the Tables collection is rebuilt, as Clone does,
' and callers reach the table through the _760_085 property or GetTabellaByType.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml
Imports System

Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_085

    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "DataTable"
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it on a new instance, and InitVars sets
    ''' it after deserialization or cloning. It stays Nothing when no table named "760_085" exists,
    ''' and the _760_085 property returns it as is.
    ''' </summary>
    Private dt760_085 As _760_085DataTable

#End Region

#Region "Costruttori"
    ''' <summary>
    ''' Builds the default layout through InitClass, so the typed table exists and the cached field
    ''' is set before the caller sees the object.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor with two paths: a stored schema recreates the table from that
    ''' schema, while a Nothing schema falls back to the default layout of InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        ' SerializationInfo.GetValue throws a SerializationException when there is no "XmlSchema"
        ' entry at all, so the Nothing check below only covers an entry stored with a null value.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not strSchema Is Nothing Then
            ' This is a plain DataSet used only to parse the schema. Bridator tables are never used
            ' directly; they serve as a template for the typed table and as the source for Merge.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is added empty, with only bridator name, before Merge runs. Merge matches
            ' tables by name, so the columns and rows go into this typed instance rather than into
            ' a new plain DataTable. If the schema has no "760_085" table, none is added, and the
            ' cached field stays Nothing after InitVars.
            If Not (ds.Tables("760_085") Is Nothing) Then Me.Tables.Add(New _760_085DataTable(ds.Tables("760_085")))
            ' The dataset name and the constraint setting come from the parsed schema rather than
            ' from the InitClass defaults, and both are applied before the Merge below.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies over any table or column that the schema defines and
            ' this set lacks. That is how the empty typed table gets bridator columns. Passing False
            ' means incoming values are not protected from being overwritten by the schema copy.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge so that its column lookups see the columns Merge added;
            ' run any earlier, every column not yet present would bind to Nothing.
            InitVars()

        Else

            ' No schema was stored, so the layout is built exactly as for a new instance, with the
            ' cached field assigned directly.
            InitClass()

        End If

        ' Runs in both branches, and only after the Tables collection has been built and the
        ' cached table field set.
        Me.GetSerializationData(info, context)


    End Sub

#End Region


#Region " InitVars "
    ''' <summary>
    ''' Rebinds the cached field from Tables by name, then lets the table rebind its own column
    ''' fields. Example: after merging a schema that lacks "760_085", Tables("760_085") returns
    ''' Nothing, CType of Nothing gives Nothing, and the table's InitVars is skipped. If a table by
    ''' that name were a plain DataTable rather than the typed class, the CType would raise
    ''' InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()


        dt760_085 = CType(Tables("760_085"), _760_085DataTable)

        If Not dt760_085 Is Nothing Then dt760_085.InitVars()

    End Sub
#End Region

#Region " InitClass "
    ''' <summary>
    ''' Default layout: a fixed dataset name, constraints enforced, and a fresh typed table from its
    ''' parameterless constructor. The field is assigned before the Add, so it refers to exactly the
    ''' instance placed in Tables.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_085"
        Me.EnforceConstraints = True

        dt760_085 = New _760_085DataTable()
        Me.Tables.Add(dt760_085)

    End Sub
#End Region

#Region " Shared "

    ''' <summary>
    ''' Returning False keeps the Tables collection out of any property serialization that consults
    ''' this method; the override below does the same for Relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search of Tables for the first table whose runtime type is exactly objtype, because
    ''' Type instances are compared with Object.Equals and neither subclasses nor base types match.
    ''' Example: GetType(_760_085DataTable) returns the typed table, while GetType(DataTableBase)
    ''' returns Nothing because no table's runtime type is the base class itself.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim dttable As DataTable

        For Each dttable In Tables
            If Object.Equals(dttable.GetType, objtype) Then
                ' The cast requires the matched table to derive from DataTableBase. Asking for a
                ' type outside that hierarchy that is present in Tables, such as a plain
                ' DataTable, would raise InvalidCastException here.
                Return CType(dttable, DataTableBase)
            End If
        Next

        ' Reached when Tables is empty or when no table's runtime type equals objtype.
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field rather than doing a fresh lookup. It is only as current as the last
    ''' InitClass or InitVars call, and it is Nothing when the table is absent.
    ''' </summary>
    Public ReadOnly Property _760_085() As _760_085DataTable
        Get
            Return dt760_085
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The cast succeeds only when the base Clone yields an instance of this class; otherwise
    ''' InvalidCastException is raised before InitVars can run.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As ds760_085 = CType(MyBase.Clone, ds760_085)
        ' The clone's tables are built by the base call, so bridator cached references have to be
        ' re-read from the clone itself. Otherwise they would stay unset or point at tables the
        ' clone no longer holds.
        cln.InitVars()
        Return cln

    End Function

#Region "DataTable Definition"
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_085DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Col Defs"
        ''' <summary>
        ''' Private handles to the table's columns. Each field is named "dc" followed by the exact
        ''' column name that InitVars binds it to, and any field stays Nothing when its column is
        ''' missing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcV10_Utilizzo As DataColumn
        Private dcV10_CodFis As DataColumn
        Private dcV10_Denom As DataColumn
        Private dcV12_Codif As DataColumn
        Private dcV12_Descr As DataColumn
        Private dcV12_Mod As DataColumn
        Private dcV12_Anno As DataColumn
        Private dcV13_TipoOp As DataColumn
        Private dcV13_NumSogg As DataColumn
        Private dcV13_Data As DataColumn
        Private dcV14 As DataColumn
        Private dcV15 As DataColumn
        Private dcV16_c1 As DataColumn
        Private dcV16_c2 As DataColumn
        Private dcV16_c3 As DataColumn
        Private dcV17_Partec As DataColumn
        Private dcV18_c1 As DataColumn
        Private dcV18_c2 As DataColumn
        Private dcV18_c3 As DataColumn
        Private dcV19_c1 As DataColumn
        Private dcV19_c2 As DataColumn
        Private dcV19_c3 As DataColumn
        Private dcV20 As DataColumn
        Private dcV21 As DataColumn
        Private dcV22 As DataColumn
        Private dcV27_c1 As DataColumn
        Private dcV27_c2 As DataColumn
        Private dcV28_c1 As DataColumn
        Private dcV28_c2 As DataColumn
        Private dcV29_c1 As DataColumn
        Private dcV29_c2 As DataColumn
        Private dcV30_c1 As DataColumn
        Private dcV30_c2 As DataColumn
        Private dcV31_c1 As DataColumn
        Private dcV31_c2 As DataColumn
        Private dcV33_c1 As DataColumn
        Private dcV33_c2 As DataColumn
        Private dcV35_CodFis As DataColumn
        Private dcV35_Denom As DataColumn
        Private dcV36_Codif As DataColumn
        Private dcV36_Descr As DataColumn
        Private dcV36_Mod As DataColumn
        Private dcV36_Anno As DataColumn
        Private dcV36_Data As DataColumn
        Private dcV37 As DataColumn
        Private dcV38c2 As DataColumn
        Private dcV38c3 As DataColumn
        Private dcV39c4 As DataColumn
        Private dcV40c1 As DataColumn
        Private dcV40c2 As DataColumn
        Private dcV40c3 As DataColumn
        Private dcV41c1 As DataColumn
        Private dcV41c2 As DataColumn
        Private dcV41c3 As DataColumn
        Private dcV42c1 As DataColumn
        Private dcV42c2 As DataColumn
        Private dcV42c3 As DataColumn
        Private dcV43c1 As DataColumn
        Private dcV43c2 As DataColumn
        Private dcV43c3 As DataColumn
        Private dcV44c2 As DataColumn
        Private dcV44c3 As DataColumn
        Private dcV45c1 As DataColumn
        Private dcV45c2 As DataColumn
        Private dcV45c3 As DataColumn
        Private dcV46c1 As DataColumn
        Private dcV46c2 As DataColumn
        Private dcV46c3 As DataColumn
        Private dcV47c1 As DataColumn
        Private dcV47c2 As DataColumn
        Private dcV47c3 As DataColumn
        Private dcV48c1 As DataColumn
        Private dcV48c2 As DataColumn
        Private dcV48c3 As DataColumn
        Private dcV49 As DataColumn
        Private dcV50 As DataColumn
        Private dcV51 As DataColumn
        Private dcV52 As DataColumn
        Private dcV53 As DataColumn
        Private dcV54 As DataColumn
        Private dcV56c1 As DataColumn
        Private dcV56c2 As DataColumn
        Private dcV58_c1 As DataColumn
        Private dcV58_c2 As DataColumn
        Private dcV59_c1 As DataColumn
        Private dcV59_c2 As DataColumn
        Private dcV60_c1 As DataColumn
        Private dcV60_c2 As DataColumn
        Private dcV61_c1 As DataColumn
        Private dcV61_c2 As DataColumn
        Private dcV62_c1 As DataColumn
        Private dcV62_c2 As DataColumn
        Private dcV64_c1 As DataColumn
        Private dcV64_c2 As DataColumn
        Private dcV66Ires As DataColumn
        Private dcV66EccArt43 As DataColumn
        Private dcV66EccCFC As DataColumn
        Private dcV66LibyanTax As DataColumn
        Private dcV66TassaEtica As DataColumn
        Private dcV66MaggSoc As DataColumn
        Private dcV67c1 As DataColumn
        Private dcV67c2 As DataColumn
        Private dcV67c3 As DataColumn
        Private dcV67c4 As DataColumn
        Private dcV67c5 As DataColumn
        Private dcV67c6 As DataColumn
        Private dcV68c1 As DataColumn
        Private dcV68c2 As DataColumn
        Private dcV68c3 As DataColumn
        Private dcV68c4 As DataColumn
        Private dcV68c5 As DataColumn
        Private dcV68c6 As DataColumn
        Private dcV70_CodFis As DataColumn
        Private dcV70_Denom As DataColumn
        Private dcV72_Codif As DataColumn
        Private dcV72_Descr As DataColumn
        Private dcV72_Mod As DataColumn
        Private dcV72_Anno As DataColumn
        Private dcV72_Data As DataColumn
        Private dcV73 As DataColumn
        Private dcV74_CodFis As DataColumn
        Private dcV74_Denom As DataColumn
        Private dcV76_Codif As DataColumn
        Private dcV76_Descr As DataColumn
        Private dcV76_Mod As DataColumn
        Private dcV76_Anno As DataColumn
        Private dcV76_Data As DataColumn
        Private dcV77 As DataColumn
        Private dcV55c1 As DataColumn
        Private dcV55c2 As DataColumn
        Private dcV67Calc_c2 As DataColumn
        Private dcV67Calc_c4 As DataColumn
        Private dcV67Calc_c6 As DataColumn
        Private dcV68Calc_c2 As DataColumn
        Private dcV68Calc_c4 As DataColumn
        Private dcV68Calc_c6 As DataColumn
        Private dcV32_c1 As DataColumn
        Private dcV32_c2 As DataColumn
        Private dcV63_c1 As DataColumn
        Private dcV63_c2 As DataColumn
        Private dcV65_c1 As DataColumn
        Private dcV65_c2 As DataColumn
        Private dcV34_c1 As DataColumn
        Private dcV34_c2 As DataColumn
        Private dcV66AddIRES As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

        ''' <summary>
        ''' Used by the dataset's InitClass. It names the table "760_085" and runs the table's
        ''' InitClass before setting the inherited database and program properties.
        ''' </summary>
        Friend Sub New()

            MyBase.New("760_085")

            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used by the deserialization path. It copies only the source table's name and never calls
        ''' InitClass, so its columns must come from elsewhere. Its property values match the
        ''' parameterless constructor, so both paths yield the same settings.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            ' Reads table.TableName, so the argument must not be Nothing; the dataset constructor
            ' checks for that before calling.
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0

            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Binds each column field through the Columns indexer, which returns Nothing for a name
        ''' not in the collection. A schema missing a column therefore leaves that field Nothing
        ''' without raising an error. This must run again after the column collection changes, which
        ''' the dataset's InitVars does after Merge and Clone.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcV10_Utilizzo = Columns("V10_Utilizzo")
            dcV10_CodFis = Columns("V10_CodFis")
            dcV10_Denom = Columns("V10_Denom")
            dcV12_Codif = Columns("V12_Codif")
            dcV12_Descr = Columns("V12_Descr")
            dcV12_Mod = Columns("V12_Mod")
            dcV12_Anno = Columns("V12_Anno")
            dcV13_TipoOp = Columns("V13_TipoOp")
            dcV13_NumSogg = Columns("V13_NumSogg")
            dcV13_Data = Columns("V13_Data")
            dcV14 = Columns("V14")
            dcV15 = Columns("V15")
            dcV16_c1 = Columns("V16_c1")
            dcV16_c2 = Columns("V16_c2")
            dcV16_c3 = Columns("V16_c3")
            dcV17_Partec = Columns("V17_Partec")
            dcV18_c1 = Columns("V18_c1")
            dcV18_c2 = Columns("V18_c2")
            dcV18_c3 = Columns("V18_c3")
            dcV19_c1 = Columns("V19_c1")
            dcV19_c2 = Columns("V19_c2")
            dcV19_c3 = Columns("V19_c3")
            dcV20 = Columns("V20")
            dcV21 = Columns("V21")
            dcV22 = Columns("V22")
            dcV27_c1 = Columns("V27_c1")
            dcV27_c2 = Columns("V27_c2")
            dcV28_c1 = Columns("V28_c1")
            dcV28_c2 = Columns("V28_c2")
            dcV29_c1 = Columns("V29_c1")
            dcV29_c2 = Columns("V29_c2")
            dcV30_c1 = Columns("V30_c1")
            dcV30_c2 = Columns("V30_c2")
            dcV31_c1 = Columns("V31_c1")
            dcV31_c2 = Columns("V31_c2")
            dcV33_c1 = Columns("V33_c1")
            dcV33_c2 = Columns("V33_c2")
            dcV35_CodFis = Columns("V35_CodFis")
            dcV35_Denom = Columns("V35_Denom")
            dcV36_Codif = Columns("V36_Codif")
            dcV36_Descr = Columns("V36_Descr")
            dcV36_Mod = Columns("V36_Mod")
            dcV36_Anno = Columns("V36_Anno")
            dcV36_Data = Columns("V36_Data")
            dcV37 = Columns("V37")
            dcV38c2 = Columns("V38c2")
            dcV38c3 = Columns("V38c3")
            dcV39c4 = Columns("V39c4")
            dcV40c1 = Columns("V40c1")
            dcV40c2 = Columns("V40c2")
            dcV40c3 = Columns("V40c3")
            dcV41c1 = Columns("V41c1")
            dcV41c2 = Columns("V41c2")
            dcV41c3 = Columns("V41c3")
            dcV42c1 = Columns("V42c1")
            dcV42c2 = Columns("V42c2")
            dcV42c3 = Columns("V42c3")
            dcV43c1 = Columns("V43c1")
            dcV43c2 = Columns("V43c2")
            dcV43c3 = Columns("V43c3")
            dcV44c2 = Columns("V44c2")
            dcV44c3 = Columns("V44c3")
            dcV45c1 = Columns("V45c1")
            dcV45c2 = Columns("V45c2")
            dcV45c3 = Columns("V45c3")
            dcV46c1 = Columns("V46c1")
            dcV46c2 = Columns("V46c2")
            dcV46c3 = Columns("V46c3")
            dcV47c1 = Columns("V47c1")
            dcV47c2 = Columns("V47c2")
            dcV47c3 = Columns("V47c3")
            dcV48c1 = Columns("V48c1")
            dcV48c2 = Columns("V48c2")
            dcV48c3 = Columns("V48c3")
            dcV49 = Columns("V49")
            dcV50 = Columns("V50")
            dcV51 = Columns("V51")
            dcV52 = Columns("V52")
            dcV53 = Columns("V53")
            dcV54 = Columns("V54")
            dcV56c1 = Columns("V56c1")
            dcV56c2 = Columns("V56c2")
            dcV58_c1 = Columns("V58_c1")
            dcV58_c2 = Columns("V58_c2")
            dcV59_c1 = Columns("V59_c1")
            dcV59_c2 = Columns("V59_c2")
            dcV60_c1 = Columns("V60_c1")
            dcV60_c2 = Columns("V60_c2")
            dcV61_c1 = Columns("V61_c1")
            dcV61_c2 = Columns("V61_c2")
            dcV62_c1 = Columns("V62_c1")
            dcV62_c2 = Columns("V62_c2")
            dcV64_c1 = Columns("V64_c1")
            dcV64_c2 = Columns("V64_c2")
            dcV66Ires = Columns("V66Ires")
            dcV66EccArt43 = Columns("V66EccArt43")
            dcV66EccCFC = Columns("V66EccCFC")
            dcV66LibyanTax = Columns("V66LibyanTax")
            dcV66TassaEtica = Columns("V66TassaEtica")
            dcV66MaggSoc = Columns("V66MaggSoc")
            dcV67c1 = Columns("V67c1")
            dcV67c2 = Columns("V67c2")
            dcV67c3 = Columns("V67c3")
            dcV67c4 = Columns("V67c4")
            dcV67c5 = Columns("V67c5")
            dcV67c6 = Columns("V67c6")
            dcV68c1 = Columns("V68c1")
            dcV68c2 = Columns("V68c2")
            dcV68c3 = Columns("V68c3")
            dcV68c4 = Columns("V68c4")
            dcV68c5 = Columns("V68c5")
            dcV68c6 = Columns("V68c6")
            dcV70_CodFis = Columns("V70_CodFis")
            dcV70_Denom = Columns("V70_Denom")
            dcV72_Codif = Columns("V72_Codif")
            dcV72_Descr = Columns("V72_Descr")
            dcV72_Mod = Columns("V72_Mod")
            dcV72_Anno = Columns("V72_Anno")
            dcV72_Data = Columns("V72_Data")
            dcV73 = Columns("V73")
            dcV74_CodFis = Columns("V74_CodFis")
            dcV74_Denom = Columns("V74_Denom")
            dcV76_Codif = Columns("V76_Codif")
            dcV76_Descr = Columns("V76_Descr")
            dcV76_Mod = Columns("V76_Mod")
            dcV76_Anno = Columns("V76_Anno")
            dcV76_Data = Columns("V76_Data")
            dcV77 = Columns("V77")
            dcV55c1 = Columns("V55c1")
            dcV55c2 = Columns("V55c2")
            dcV67Calc_c2 = Columns("V67Calc_c2")
            dcV67Calc_c4 = Columns("V67Calc_c4")
            dcV67Calc_c6 = Columns("V67Calc_c6")
            dcV68Calc_c2 = Columns("V68Calc_c2")
            dcV68Calc_c4 = Columns("V68Calc_c4")
            dcV68Calc_c6 = Columns("V68Calc_c6")
            dcV32_c1 = Columns("V32_c1")
            dcV32_c2 = Columns("V32_c2")
            dcV63_c1 = Columns("V63_c1")
            dcV63_c2 = Columns("V63_c2")
            dcV65_c1 = Columns("V65_c1")
            dcV65_c2 = Columns("V65_c2")
            dcV34_c1 = Columns("V34_c1")
            dcV34_c2 = Columns("V34_c2")
            dcV66AddIRES = Columns("V66AddIRES")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

    End Class
#End Region

End Class
