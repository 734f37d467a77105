' Holds the records of one table in a typed DataSet, with a typed table of forty columns and a
' typed row class that reads and writes each column. The set gets its table in one of two ways:
' InitClass builds it from scratch, or, on deserialization, an XML schema string is merged into an
' empty typed table and InitVars then rebinds every cached column field. Rows reach their values
' only through the table's column properties, so those fields must be bound before any row
' property is used. Lookups go through a six-column primary key, and two Short setters accept only
' values from a fixed list.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_394". It can be serialized, and bridator schema travels
''' with it as a string, so the deserialization constructor can rebuild the typed table.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_394
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the one typed table, returned by the _760_394 property. InitClass sets
    ''' it for a new set, and InitVars sets it after deserialization or cloning. It stays Nothing
    ''' when the rebuilt set has no table of that name.
    ''' </summary>
    Private dt760_394 As _760_394DataTable

    ''' <summary>
    ''' Builds an empty set whose table already has all its columns and the key constraint, so it is
    ''' ready for New_760_394Row and Add_760_394Row.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set on deserialization, and the schema string decides how. With a schema, the
    ''' table is first added empty under its name, and Merge then gives it the columns and
    ''' constraints it lacks. Without a schema, the default layout from InitClass is used. In both
    ''' cases GetSerializationData runs last, so the stored data is loaded into tables that already
    ''' have their columns.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not (ds.Tables("760_394") Is Nothing) Then
                ' This table constructor takes only the name of the schema table and creates no
                ' columns. The columns arrive through the Merge call below, which matches tables
                ' by name.
                MyBase.Tables.Add(New _760_394DataTable(ds.Tables("760_394")))
            End If
            ' The name and the constraint setting are copied from the schema set before the merge.
            ' The rebuilt set therefore keeps the serialized setting rather than the True that
            ' InitClass would give.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Passing False for preserving changes, together with MissingSchemaAction.Add, lets
            ' the merge create the columns and constraints the empty typed table lacks. ds was
            ' filled only from a schema, so this merge brings structure but no rows.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after the merge. Before it the typed table has no columns, so every lookup
            ' in the table's InitVars would return Nothing and every row property would then fail.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and bridator column fields after the tables were rebuilt by
    ''' deserialization or cloning. If no "760_394" table exists, the field stays Nothing.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing, so a missing table leaves the field empty rather than
        ' throwing. The guard below then skips the column binding.
        dt760_394 = CType(MyBase.Tables("760_394"), _760_394DataTable)
        If Not (dt760_394 Is Nothing) Then
            dt760_394.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Builds an empty set with bridator one table. Constraints are enforced from the start, so
    ''' duplicate keys fail as soon as rows are added.
    ''' </summary>
    Private Sub InitClass()
        MyBase.DataSetName = "ds760_394"
        'Top-level table initialization
        MyBase.EnforceConstraints = True
        ' The field is assigned before the table is added, so the field and the Tables collection
        ' refer to the same instance. No InitVars call is needed on this path because the table's
        ' own InitClass has already filled its column fields.
        Me.dt760_394 = New _760_394DataTable
        MyBase.Tables.Add(Me.dt760_394)
    End Sub
    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property of bridator own.
    ''' The typed table is rebuilt from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Relations are kept out of that persistence as well. This set's InitClass adds no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a base or derived type does
    ''' not match. For example, GetType(_760_394DataTable) returns the typed table, while
    ''' GetType(DataTable) or GetType(DataTableBase) returns Nothing, because the table built by
    ''' either constructor is of the derived class. With no tables, the loop never runs and Nothing
    ''' is returned.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim tmpTable As DataTable
        For Each tmpTable In MyBase.Tables
            If tmpTable.GetType.Equals(objtype) Then
                Return CType(tmpTable, DataTableBase)
            End If
        Next
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. It is therefore Nothing whenever
    ''' InitVars found no table of that name.
    ''' </summary>
    Public ReadOnly Property _760_394() As _760_394DataTable
        Get
            Return dt760_394
        End Get
    End Property

    ''' <summary>
    ''' Base Clone copies the schema into a new instance of this class but copies none of the rows.
    ''' InitVars then points the clone's cached table field and column fields at the clone's own
    ''' table, so the clone's _760_394 property does not hand back this set's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_394 = CType(MyBase.Clone, ds760_394)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table that owns the forty column definitions, the key constraint and the typed add,
    ''' find and remove helpers. The row class reads every value through this table's column
    ''' properties. InitClass or InitVars must therefore have run before any row property is used.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_394DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per column. InitClass fills them when it creates the columns, and InitVars
        ''' fills them by finding existing columns by name. The ...Column properties below return
        ''' these fields unchanged.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo_Coop As DataColumn
        Private dcTipologiaCoop_Coop As DataColumn
        Private dcQuotaImp_Coop As DataColumn
        Private dcQuotaUtile_Coop As DataColumn
        Private dcUtiAnte_Coop As DataColumn
        Private dcIrapCorr_Coop As DataColumn
        Private dcUtAnteIres_Coop As DataColumn
        Private dcIresCorr_Coop As DataColumn
        Private dcIresDif_Coop As DataColumn
        Private dcUtPerdEs_Coop As DataColumn
        Private dcRisMin10_Coop As DataColumn
        Private dcIresAum_Coop As DataColumn
        Private dcIresDiff_Coop As DataColumn
        Private dcAccFondiPerc_Coop As DataColumn
        Private dcAccFondiCalc_Coop As DataColumn
        Private dcAccFondi_Coop As DataColumn
        Private dcAccLegPerc_Coop As DataColumn
        Private dcAccLegCalc_Coop As DataColumn
        Private dcAccLeg_Coop As DataColumn
        Private dcAccIndPerc_Coop As DataColumn
        Private dcAccIndCalc_Coop As DataColumn
        Private dcAccInd_Coop As DataColumn
        Private dcIrapInd_Coop As DataColumn
        Private dcIrapEsPerc_Coop As DataColumn
        Private dcIrapEsCalc_Coop As DataColumn
        Private dcIrapEs_Coop As DataColumn
        Private dcRivalSoc_Coop As DataColumn
        Private dcSommeRist_Coop As DataColumn
        Private dcIresAnt_Coop As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor for a new table. InitClass builds the columns before the DataTableBase
        ''' properties are set. The other constructor repeats the same five assignments, so a change
        ''' to one must be copied to the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_394")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used when rebuilding from a schema. Only the table name is taken from the argument; no
        ''' columns are created and no fields are bound. Until the data set's InitVars calls this
        ''' table's InitVars, every ...Column property returns Nothing.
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
        ''' Looks each column up by name. A column missing from the current schema leaves bridator field,
        ''' and the matching ...Column property, as Nothing, and the row property for it then throws
        ''' on first use.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo_Coop = MyBase.Columns("Calcolo_Coop")
            Me.dcTipologiaCoop_Coop = MyBase.Columns("TipologiaCoop_Coop")
            Me.dcQuotaImp_Coop = MyBase.Columns("QuotaImp_Coop")
            Me.dcQuotaUtile_Coop = MyBase.Columns("QuotaUtile_Coop")
            Me.dcUtiAnte_Coop = MyBase.Columns("UtiAnte_Coop")
            Me.dcIrapCorr_Coop = MyBase.Columns("IrapCorr_Coop")
            Me.dcUtAnteIres_Coop = MyBase.Columns("UtAnteIres_Coop")
            Me.dcIresCorr_Coop = MyBase.Columns("IresCorr_Coop")
            Me.dcIresDif_Coop = MyBase.Columns("IresDif_Coop")
            Me.dcUtPerdEs_Coop = MyBase.Columns("UtPerdEs_Coop")
            Me.dcRisMin10_Coop = MyBase.Columns("RisMin10_Coop")
            Me.dcIresAum_Coop = MyBase.Columns("IresAum_Coop")
            Me.dcIresDiff_Coop = MyBase.Columns("IresDiff_Coop")
            Me.dcAccFondiPerc_Coop = MyBase.Columns("AccFondiPerc_Coop")
            Me.dcAccFondiCalc_Coop = MyBase.Columns("AccFondiCalc_Coop")
            Me.dcAccFondi_Coop = MyBase.Columns("AccFondi_Coop")
            Me.dcAccLegPerc_Coop = MyBase.Columns("AccLegPerc_Coop")
            Me.dcAccLegCalc_Coop = MyBase.Columns("AccLegCalc_Coop")
            Me.dcAccLeg_Coop = MyBase.Columns("AccLeg_Coop")
            Me.dcAccIndPerc_Coop = MyBase.Columns("AccIndPerc_Coop")
            Me.dcAccIndCalc_Coop = MyBase.Columns("AccIndCalc_Coop")
            Me.dcAccInd_Coop = MyBase.Columns("AccInd_Coop")
            Me.dcIrapInd_Coop = MyBase.Columns("IrapInd_Coop")
            Me.dcIrapEsPerc_Coop = MyBase.Columns("IrapEsPerc_Coop")
            Me.dcIrapEsCalc_Coop = MyBase.Columns("IrapEsCalc_Coop")
            Me.dcIrapEs_Coop = MyBase.Columns("IrapEs_Coop")
            Me.dcRivalSoc_Coop = MyBase.Columns("RivalSoc_Coop")
            Me.dcSommeRist_Coop = MyBase.Columns("SommeRist_Coop")
            Me.dcIresAnt_Coop = MyBase.Columns("IresAnt_Coop")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates each column with its type and, for strings, a maximum length, then adds the key
        ''' constraint last. Columns are added in field order, so their ordinal positions follow
        ''' this sequence, and code that reads values by column index depends on that order.
        ''' </summary>
        Private Sub InitClass()
            ' Each column is created with no expression (Nothing) and with MappingType.Element. It
            ' is therefore a plain stored value and is written as an XML element when the set is
            ' written as XML.
            Me.dcFLAG = New DataColumn("FLAG", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on assignment. Storing a longer text throws ArgumentException
            ' instead of truncating; for example, seven characters in DatVar exceeds bridator limit of
            ' 6.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is only a marker stored on the column for other code to
            ' read; it sets no key by itself. Only the four Chiave columns carry it, while the
            ' unique constraint added at the end also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Int16 column. The row setter for it accepts only 0 and 1, although the column itself
            ' would take any Short.
            Me.dcCalcolo_Coop = New DataColumn("Calcolo_Coop", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo_Coop)
            Me.dcTipologiaCoop_Coop = New DataColumn("TipologiaCoop_Coop", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipologiaCoop_Coop)
            ' None of the numeric columns from here on sets AllowDBNull, a default or a limit.
            ' Each can hold DBNull until written, and what a getter returns then depends on the
            ' DataRowBase helpers.
            Me.dcQuotaImp_Coop = New DataColumn("QuotaImp_Coop", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuotaImp_Coop)
            Me.dcQuotaUtile_Coop = New DataColumn("QuotaUtile_Coop", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuotaUtile_Coop)
            Me.dcUtiAnte_Coop = New DataColumn("UtiAnte_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcUtiAnte_Coop)
            Me.dcIrapCorr_Coop = New DataColumn("IrapCorr_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIrapCorr_Coop)
            Me.dcUtAnteIres_Coop = New DataColumn("UtAnteIres_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcUtAnteIres_Coop)
            Me.dcIresCorr_Coop = New DataColumn("IresCorr_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIresCorr_Coop)
            Me.dcIresDif_Coop = New DataColumn("IresDif_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIresDif_Coop)
            Me.dcUtPerdEs_Coop = New DataColumn("UtPerdEs_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcUtPerdEs_Coop)
            Me.dcRisMin10_Coop = New DataColumn("RisMin10_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRisMin10_Coop)
            Me.dcIresAum_Coop = New DataColumn("IresAum_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIresAum_Coop)
            Me.dcIresDiff_Coop = New DataColumn("IresDiff_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIresDiff_Coop)
            ' From here the columns come in groups of three with the same prefix, typed Decimal,
            ' Int16 and Int64: AccFondi, AccLeg, AccInd and IrapEs follow this shape. Nothing in
            ' this class keeps the three values of a group in step.
            Me.dcAccFondiPerc_Coop = New DataColumn("AccFondiPerc_Coop", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccFondiPerc_Coop)
            Me.dcAccFondiCalc_Coop = New DataColumn("AccFondiCalc_Coop", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccFondiCalc_Coop)
            Me.dcAccFondi_Coop = New DataColumn("AccFondi_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccFondi_Coop)
            Me.dcAccLegPerc_Coop = New DataColumn("AccLegPerc_Coop", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccLegPerc_Coop)
            Me.dcAccLegCalc_Coop = New DataColumn("AccLegCalc_Coop", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccLegCalc_Coop)
            Me.dcAccLeg_Coop = New DataColumn("AccLeg_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccLeg_Coop)
            Me.dcAccIndPerc_Coop = New DataColumn("AccIndPerc_Coop", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccIndPerc_Coop)
            Me.dcAccIndCalc_Coop = New DataColumn("AccIndCalc_Coop", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccIndCalc_Coop)
            Me.dcAccInd_Coop = New DataColumn("AccInd_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccInd_Coop)
            Me.dcIrapInd_Coop = New DataColumn("IrapInd_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIrapInd_Coop)
            Me.dcIrapEsPerc_Coop = New DataColumn("IrapEsPerc_Coop", GetType(Global.System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIrapEsPerc_Coop)
            Me.dcIrapEsCalc_Coop = New DataColumn("IrapEsCalc_Coop", GetType(Global.System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIrapEsCalc_Coop)
            Me.dcIrapEs_Coop = New DataColumn("IrapEs_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIrapEs_Coop)
            Me.dcRivalSoc_Coop = New DataColumn("RivalSoc_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRivalSoc_Coop)
            Me.dcSommeRist_Coop = New DataColumn("SommeRist_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSommeRist_Coop)
            Me.dcIresAnt_Coop = New DataColumn("IresAnt_Coop", GetType(Global.System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIresAnt_Coop)
            ' Sys_NumArc is a key column, so it cannot stay null once the primary-key constraint
            ' is in place. Because stored values are at most three characters, a longer Sys_NumArc
            ' argument to FindByKey never matches a row.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(Global.System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment from seed 1 in steps of 1 numbers new rows 1, 2, 3 and so on. Two
            ' rows that share the four Chiave values and Sys_NumArc therefore still differ in the
            ' key through this column. A value written explicitly through the row property
            ' replaces the generated one and can collide.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Global.System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column refuses nulls and has neither a default nor auto-increment. Adding a row
            ' before Sys_NumDic is set therefore fails with NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes these six columns the primary key, in this order. FindByKey
            ' passes bridator arguments in the same order, so reordering this array without changing
            ' FindByKey makes lookups compare the wrong columns. With EnforceConstraints on,
            ' adding a row whose six values match an existing row throws ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_394", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub
        ''' <summary>
        ''' Returns the field directly. It is the column object the row properties index with, and
        ''' its ColumnName is what they pass to the DataRowBase helpers.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property Calcolo_CoopColumn() As DataColumn
            Get
                Return Me.dcCalcolo_Coop
            End Get
        End Property
        Public ReadOnly Property TipologiaCoop_CoopColumn() As DataColumn
            Get
                Return Me.dcTipologiaCoop_Coop
            End Get
        End Property
        Public ReadOnly Property QuotaImp_CoopColumn() As DataColumn
            Get
                Return Me.dcQuotaImp_Coop
            End Get
        End Property
        Public ReadOnly Property QuotaUtile_CoopColumn() As DataColumn
            Get
                Return Me.dcQuotaUtile_Coop
            End Get
        End Property
        Public ReadOnly Property UtiAnte_CoopColumn() As DataColumn
            Get
                Return Me.dcUtiAnte_Coop
            End Get
        End Property
        Public ReadOnly Property IrapCorr_CoopColumn() As DataColumn
            Get
                Return Me.dcIrapCorr_Coop
            End Get
        End Property
        Public ReadOnly Property UtAnteIres_CoopColumn() As DataColumn
            Get
                Return Me.dcUtAnteIres_Coop
            End Get
        End Property
        Public ReadOnly Property IresCorr_CoopColumn() As DataColumn
            Get
                Return Me.dcIresCorr_Coop
            End Get
        End Property
        Public ReadOnly Property IresDif_CoopColumn() As DataColumn
            Get
                Return Me.dcIresDif_Coop
            End Get
        End Property
        Public ReadOnly Property UtPerdEs_CoopColumn() As DataColumn
            Get
                Return Me.dcUtPerdEs_Coop
            End Get
        End Property
        Public ReadOnly Property RisMin10_CoopColumn() As DataColumn
            Get
                Return Me.dcRisMin10_Coop
            End Get
        End Property
        Public ReadOnly Property IresAum_CoopColumn() As DataColumn
            Get
                Return Me.dcIresAum_Coop
            End Get
        End Property
        Public ReadOnly Property IresDiff_CoopColumn() As DataColumn
            Get
                Return Me.dcIresDiff_Coop
            End Get
        End Property
        Public ReadOnly Property AccFondiPerc_CoopColumn() As DataColumn
            Get
                Return Me.dcAccFondiPerc_Coop
            End Get
        End Property
        Public ReadOnly Property AccFondiCalc_CoopColumn() As DataColumn
            Get
                Return Me.dcAccFondiCalc_Coop
            End Get
        End Property
        Public ReadOnly Property AccFondi_CoopColumn() As DataColumn
            Get
                Return Me.dcAccFondi_Coop
            End Get
        End Property
        Public ReadOnly Property AccLegPerc_CoopColumn() As DataColumn
            Get
                Return Me.dcAccLegPerc_Coop
            End Get
        End Property
        Public ReadOnly Property AccLegCalc_CoopColumn() As DataColumn
            Get
                Return Me.dcAccLegCalc_Coop
            End Get
        End Property
        Public ReadOnly Property AccLeg_CoopColumn() As DataColumn
            Get
                Return Me.dcAccLeg_Coop
            End Get
        End Property
        Public ReadOnly Property AccIndPerc_CoopColumn() As DataColumn
            Get
                Return Me.dcAccIndPerc_Coop
            End Get
        End Property
        Public ReadOnly Property AccIndCalc_CoopColumn() As DataColumn
            Get
                Return Me.dcAccIndCalc_Coop
            End Get
        End Property
        Public ReadOnly Property AccInd_CoopColumn() As DataColumn
            Get
                Return Me.dcAccInd_Coop
            End Get
        End Property
        Public ReadOnly Property IrapInd_CoopColumn() As DataColumn
            Get
                Return Me.dcIrapInd_Coop
            End Get
        End Property
        Public ReadOnly Property IrapEsPerc_CoopColumn() As DataColumn
            Get
                Return Me.dcIrapEsPerc_Coop
            End Get
        End Property
        Public ReadOnly Property IrapEsCalc_CoopColumn() As DataColumn
            Get
                Return Me.dcIrapEsCalc_Coop
            End Get
        End Property
        Public ReadOnly Property IrapEs_CoopColumn() As DataColumn
            Get
                Return Me.dcIrapEs_Coop
            End Get
        End Property
        Public ReadOnly Property RivalSoc_CoopColumn() As DataColumn
            Get
                Return Me.dcRivalSoc_Coop
            End Get
        End Property
        Public ReadOnly Property SommeRist_CoopColumn() As DataColumn
            Get
                Return Me.dcSommeRist_Coop
            End Get
        End Property
        Public ReadOnly Property IresAnt_CoopColumn() As DataColumn
            Get
                Return Me.dcIresAnt_Coop
            End Get
        End Property
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property


        ''' <summary>
        ''' Index access over Rows. Item throws when index is outside 0 to Count - 1. Bridator cast holds
        ''' because NewRowFromBuilder makes every row a _760_394Row.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' The index is the position in Rows, not the Sys_Identity value. For example, with rows at
        ''' positions 0, 1 and 2, removing the first through Remove_760_394Row moves the former
        ''' position 1 to position 0.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_394Row
            Get
                Return CType(MyBase.Rows(index), _760_394Row)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the data set's Clone: the clone's column fields are rebound to bridator own
        ''' columns, so accessors on bridator rows do not reach into this table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_394DataTable = CType(MyBase.Clone, _760_394DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_394Row() As _760_394Row
            ' NewRow calls NewRowFromBuilder, so the result is a _760_394Row and the cast cannot
            ' fail. The row is detached: it is not in Rows, and no constraint is checked until
            ' Add_760_394Row.
            Return CType(Me.NewRow, _760_394Row)
        End Function

        Public Sub Remove_760_394Row(ByVal row As _760_394Row)
            ' Rows.Remove takes the row out at once and does not leave it in the Deleted state.
            ' Change tracking therefore has no deleted row to report for it afterwards.
            Me.Rows.Remove(row)
        End Sub
        Public Sub Add_760_394Row(ByVal row As _760_394Row)
            ' Rows.Add checks the row against the column rules and the key constraint. A null in a
            ' key column or in Sys_NumDic, or a duplicate of all six key values, makes it throw,
            ' and the row stays detached. Only a row made by New_760_394Row on this same table can
            ' be added.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As Collections.IEnumerator Implements Collections.IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection. Each item is a _760_394Row, handed out as
            ' Object.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base table calls this whenever it creates a row, including through NewRow and
            ' when loading data. That is what guarantees the casts to _760_394Row in Item,
            ' New_760_394Row and FindByKey.
            Return New _760_394Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Must name the same class that NewRowFromBuilder builds, since the base table uses
            ' this type for its rows.
            Return GetType(global.Bridator.lannodor.Base.Serv_Persistenza.ds760_394._760_394Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_394Row
            ' Rows.Find searches the primary key set by the constraint, taking the values in the
            ' constraint's column order. When no row matches it returns Nothing, and the cast then
            ' yields Nothing too. For example, the four key strings, Sys_NumArc and Sys_Identity 3
            ' find only the row whose six values all match. If the table was rebuilt from a schema
            ' without a primary key, Find throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_394Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column through the DataRowBase helpers,
    ''' passing the column name along.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_394Row
        Inherits DataRowBase
        ''' <summary>
        ''' Cached at construction from the base Table. The cast holds because only this table's
        ''' NewRowFromBuilder creates these rows. Every property reaches its column through this
        ''' field, so a row stays tied to the table that made it.
        ''' </summary>
        Private dt760_394 As _760_394DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_394 = CType(MyBase.Table, _760_394DataTable)
        End Sub
        Public Property FLAG() As String
            Get
                ' Passes the current value and the column name to GetFieldString. As with any
                ' DataRow read of the current version, reading a row that was deleted but not yet
                ' removed throws.
                Return GetFieldString(Me(Me.dt760_394.FLAGColumn), Me.dt760_394.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' FLAG's column allows one character, the same limit as FlagEdit.
                Me.SetField(Me(Me.dt760_394.FLAGColumn), value, Me.dt760_394.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.DatVarColumn), Me.dt760_394.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_394.DatVarColumn), value, Me.dt760_394.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.OraVarColumn), Me.dt760_394.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' OraVar's column allows four characters, two fewer than DatVar.
                Me.SetField(Me(Me.dt760_394.OraVarColumn), value, Me.dt760_394.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.FlagEditColumn), Me.dt760_394.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_394.FlagEditColumn), value, Me.dt760_394.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.ChiavePadreDicColumn), Me.dt760_394.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ChiavePadreDic is a key column. Once the row is in the table, changing it
                ' re-checks the six-column key and throws ConstraintException if another row
                ' already has the resulting combination.
                Me.SetField(Me(Me.dt760_394.ChiavePadreDicColumn), value, Me.dt760_394.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.ChiavePadreCustomColumn), Me.dt760_394.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ChiavePadreCustom is a key column limited to three characters. ChiavePadreDic
                ' and ChiavePadreMov allow four.
                Me.SetField(Me(Me.dt760_394.ChiavePadreCustomColumn), value, Me.dt760_394.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.ChiavePadreMovColumn), Me.dt760_394.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ChiavePadreMov is a key column with a four-character limit. On a row already in
                ' the table, a change is re-checked against the key just as ChiavePadreDic is.
                Me.SetField(Me(Me.dt760_394.ChiavePadreMovColumn), value, Me.dt760_394.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.ChiaveCustomColumn), Me.dt760_394.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ChiaveCustom is the last of the four Chiave key columns and allows three
                ' characters. Like the others, it must be set before the row is added.
                Me.SetField(Me(Me.dt760_394.ChiaveCustomColumn), value, Me.dt760_394.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo_Coop() As Short
            Get
                ' GetFieldShort takes no flag argument, unlike the Long and Decimal getters, so
                ' the Short columns have no bolNegative overload.
                Return GetFieldShort(Me(Me.dt760_394.Calcolo_CoopColumn), Me.dt760_394.Calcolo_CoopColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' value.ToString of a Short never contains a pipe, so this substring test passes
                ' only for 0 and 1; -1 gives "-1", which is not in the text. A rejected value only
                ' shows a message box. No exception is raised, the stored value stays as it was,
                ' and the setter returns normally either way.
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo_Coop della tabella 760_394", value.ToString))
                Else
                    ' Only this branch writes. The column itself has no rule limiting it to 0 or
                    ' 1.
                    Me.SetField(Me(Me.dt760_394.Calcolo_CoopColumn), value, Me.dt760_394.Calcolo_CoopColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property TipologiaCoop_Coop() As Short
            Get
                ' The check lives in the setter alone. A value already stored, for example one
                ' loaded from data outside 0 to 9, comes back through GetFieldShort unchecked.
                Return GetFieldShort(Me(Me.dt760_394.TipologiaCoop_CoopColumn), Me.dt760_394.TipologiaCoop_CoopColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This uses the same substring test as Calcolo_Coop, here over
                ' "0|1|2|3|4|5|6|7|8|9". The pipes keep every multi-digit text out, so exactly 0
                ' through 9 pass. 12 fails even though both of bridator digits appear, because "12" is
                ' not a contiguous piece of the text.
                If Not ("0|1|2|3|4|5|6|7|8|9".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCoop_Coop della tabella 760_394", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_394.TipologiaCoop_CoopColumn), value, Me.dt760_394.TipologiaCoop_CoopColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property QuotaImp_Coop() As Decimal
            Get
                ' The plain getter passes False as the last argument. The read-only overload below
                ' passes the caller's bolNegative instead, so row.QuotaImp_Coop and
                ' row.QuotaImp_Coop(False) make the same call.
                Return GetFieldDec(Me(Me.dt760_394.QuotaImp_CoopColumn), Me.dt760_394.QuotaImp_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Unlike the Short setters above, there is no allowed-value check here; any
                ' Decimal is handed to SetField.
                Me.SetField(Me(Me.dt760_394.QuotaImp_CoopColumn), value, Me.dt760_394.QuotaImp_CoopColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is passed unchanged to GetFieldDec. There is no setter that takes it.
        ''' </summary>
        Public ReadOnly Property QuotaImp_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.QuotaImp_CoopColumn), Me.dt760_394.QuotaImp_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property QuotaUtile_Coop() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.QuotaUtile_CoopColumn), Me.dt760_394.QuotaUtile_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_394.QuotaUtile_CoopColumn), value, Me.dt760_394.QuotaUtile_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaUtile_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.QuotaUtile_CoopColumn), Me.dt760_394.QuotaUtile_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Long maps to the Int64 column, so the full Long range can be stored without narrowing.
        ''' </summary>
        Public Property UtiAnte_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.UtiAnte_CoopColumn), Me.dt760_394.UtiAnte_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.UtiAnte_CoopColumn), value, Me.dt760_394.UtiAnte_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtiAnte_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.UtiAnte_CoopColumn), Me.dt760_394.UtiAnte_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IrapCorr_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IrapCorr_CoopColumn), Me.dt760_394.IrapCorr_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IrapCorr_CoopColumn), value, Me.dt760_394.IrapCorr_CoopColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same overload pattern as QuotaImp_Coop, with GetFieldlong in place of GetFieldDec. Every
        ''' Long column in this class repeats it.
        ''' </summary>
        Public ReadOnly Property IrapCorr_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IrapCorr_CoopColumn), Me.dt760_394.IrapCorr_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property UtAnteIres_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.UtAnteIres_CoopColumn), Me.dt760_394.UtAnteIres_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.UtAnteIres_CoopColumn), value, Me.dt760_394.UtAnteIres_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtAnteIres_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.UtAnteIres_CoopColumn), Me.dt760_394.UtAnteIres_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IresCorr_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresCorr_CoopColumn), Me.dt760_394.IresCorr_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IresCorr_CoopColumn), value, Me.dt760_394.IresCorr_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IresCorr_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresCorr_CoopColumn), Me.dt760_394.IresCorr_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IresDif_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresDif_CoopColumn), Me.dt760_394.IresDif_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IresDif_CoopColumn), value, Me.dt760_394.IresDif_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IresDif_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresDif_CoopColumn), Me.dt760_394.IresDif_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property UtPerdEs_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.UtPerdEs_CoopColumn), Me.dt760_394.UtPerdEs_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.UtPerdEs_CoopColumn), value, Me.dt760_394.UtPerdEs_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property UtPerdEs_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.UtPerdEs_CoopColumn), Me.dt760_394.UtPerdEs_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RisMin10_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.RisMin10_CoopColumn), Me.dt760_394.RisMin10_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.RisMin10_CoopColumn), value, Me.dt760_394.RisMin10_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RisMin10_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.RisMin10_CoopColumn), Me.dt760_394.RisMin10_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IresAum_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresAum_CoopColumn), Me.dt760_394.IresAum_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IresAum_CoopColumn), value, Me.dt760_394.IresAum_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IresAum_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresAum_CoopColumn), Me.dt760_394.IresAum_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IresDiff_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresDiff_CoopColumn), Me.dt760_394.IresDiff_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IresDiff_CoopColumn), value, Me.dt760_394.IresDiff_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IresDiff_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresDiff_CoopColumn), Me.dt760_394.IresDiff_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' First of the AccFondi group: this Decimal value, the Short AccFondiCalc_Coop and the
        ''' Long AccFondi_Coop are separate columns. Writing one leaves the other two untouched.
        ''' </summary>
        Public Property AccFondiPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.AccFondiPerc_CoopColumn), Me.dt760_394.AccFondiPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_394.AccFondiPerc_CoopColumn), value, Me.dt760_394.AccFondiPerc_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccFondiPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.AccFondiPerc_CoopColumn), Me.dt760_394.AccFondiPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Short column whose setter, unlike Calcolo_Coop, has no allowed-value check, so any Short
        ''' value is stored.
        ''' </summary>
        Public Property AccFondiCalc_Coop() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_394.AccFondiCalc_CoopColumn), Me.dt760_394.AccFondiCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_394.AccFondiCalc_CoopColumn), value, Me.dt760_394.AccFondiCalc_CoopColumn.ColumnName)
            End Set
        End Property
        Public Property AccFondi_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.AccFondi_CoopColumn), Me.dt760_394.AccFondi_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.AccFondi_CoopColumn), value, Me.dt760_394.AccFondi_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccFondi_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.AccFondi_CoopColumn), Me.dt760_394.AccFondi_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccLegPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.AccLegPerc_CoopColumn), Me.dt760_394.AccLegPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_394.AccLegPerc_CoopColumn), value, Me.dt760_394.AccLegPerc_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccLegPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.AccLegPerc_CoopColumn), Me.dt760_394.AccLegPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccLegCalc_Coop() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_394.AccLegCalc_CoopColumn), Me.dt760_394.AccLegCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_394.AccLegCalc_CoopColumn), value, Me.dt760_394.AccLegCalc_CoopColumn.ColumnName)
            End Set
        End Property
        Public Property AccLeg_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.AccLeg_CoopColumn), Me.dt760_394.AccLeg_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.AccLeg_CoopColumn), value, Me.dt760_394.AccLeg_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccLeg_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.AccLeg_CoopColumn), Me.dt760_394.AccLeg_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccIndPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.AccIndPerc_CoopColumn), Me.dt760_394.AccIndPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_394.AccIndPerc_CoopColumn), value, Me.dt760_394.AccIndPerc_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccIndPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.AccIndPerc_CoopColumn), Me.dt760_394.AccIndPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AccIndCalc_Coop() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_394.AccIndCalc_CoopColumn), Me.dt760_394.AccIndCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_394.AccIndCalc_CoopColumn), value, Me.dt760_394.AccIndCalc_CoopColumn.ColumnName)
            End Set
        End Property
        Public Property AccInd_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.AccInd_CoopColumn), Me.dt760_394.AccInd_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.AccInd_CoopColumn), value, Me.dt760_394.AccInd_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccInd_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.AccInd_CoopColumn), Me.dt760_394.AccInd_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IrapInd_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IrapInd_CoopColumn), Me.dt760_394.IrapInd_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IrapInd_CoopColumn), value, Me.dt760_394.IrapInd_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapInd_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IrapInd_CoopColumn), Me.dt760_394.IrapInd_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IrapEsPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.IrapEsPerc_CoopColumn), Me.dt760_394.IrapEsPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_394.IrapEsPerc_CoopColumn), value, Me.dt760_394.IrapEsPerc_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapEsPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_394.IrapEsPerc_CoopColumn), Me.dt760_394.IrapEsPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IrapEsCalc_Coop() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_394.IrapEsCalc_CoopColumn), Me.dt760_394.IrapEsCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_394.IrapEsCalc_CoopColumn), value, Me.dt760_394.IrapEsCalc_CoopColumn.ColumnName)
            End Set
        End Property
        Public Property IrapEs_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IrapEs_CoopColumn), Me.dt760_394.IrapEs_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IrapEs_CoopColumn), value, Me.dt760_394.IrapEs_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IrapEs_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IrapEs_CoopColumn), Me.dt760_394.IrapEs_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RivalSoc_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.RivalSoc_CoopColumn), Me.dt760_394.RivalSoc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.RivalSoc_CoopColumn), value, Me.dt760_394.RivalSoc_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RivalSoc_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.RivalSoc_CoopColumn), Me.dt760_394.RivalSoc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property SommeRist_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.SommeRist_CoopColumn), Me.dt760_394.SommeRist_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.SommeRist_CoopColumn), value, Me.dt760_394.SommeRist_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SommeRist_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.SommeRist_CoopColumn), Me.dt760_394.SommeRist_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IresAnt_Coop() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresAnt_CoopColumn), Me.dt760_394.IresAnt_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_394.IresAnt_CoopColumn), value, Me.dt760_394.IresAnt_CoopColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IresAnt_Coop(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_394.IresAnt_CoopColumn), Me.dt760_394.IresAnt_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is a key column with a three-character limit. Setting it on a row already in
        ''' the table re-checks the key, as ChiavePadreDic does.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_394.Sys_NumArcColumn), Me.dt760_394.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_394.Sys_NumArcColumn), value, Me.dt760_394.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Setting Sys_Identity replaces the auto-increment value. A number already used by a row
        ''' with the same other five key values throws ConstraintException, either at once if the
        ''' row is in the table or when it is added.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_394.Sys_IdentityColumn), Me.dt760_394.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_394.Sys_IdentityColumn), value, Me.dt760_394.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before Add_760_394Row, because the column refuses nulls and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_394.Sys_NumDicColumn), Me.dt760_394.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                Me.SetField(Me(Me.dt760_394.Sys_NumDicColumn), value, Me.dt760_394.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
