' Defines a typed DataSet that holds one typed table, the typed row class for it, and a cached
' column field plus a named accessor for every column. A fresh instance builds its columns, key
' and constraint in code through InitClass. An instance rebuilt from serialization reads its
' schema from the stream, merges it into an empty typed table, and then calls InitVars to bind the
' column fields to the merged columns. Rows are created only through the table's NewRowFromBuilder
' override, and each row reads and writes its cells through its own table's cached column fields.
' Any path that produces a table whose columns InitClass did not build must call InitVars before
' any typed accessor is used.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable works with the protected deserializing constructor below so the set can be rebuilt
''' from a stream; DebuggerStepThrough makes the debugger step over the code of this class.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_092
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the set's only typed table. InitClass fills it when the set is built in
    ''' code, and InitVars fills it after a schema merge. The _760_092 property returns it
    ''' unchanged, so it stays Nothing if neither has found or made the table.
    ''' </summary>
    Private dt760_092 As _760_092DataTable

    ''' <summary>
    ''' Parameterless constructor: the schema comes entirely from InitClass, and no schema is read
    ''' from anywhere.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()

    End Sub

    ''' <summary>
    ''' Deserializing constructor. When the stream carries an XML schema, the table is rebuilt from
    ''' that schema and InitClass is not used, so the column definitions in the stream take the
    ''' place of the ones written in code.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim schema As String

        ' SerializationInfo.GetValue throws SerializationException when the entry is absent, so
        ' the Else branch is reached only when the entry exists but holds Nothing.
        schema = CStr(info.GetValue("XmlSchema", GetType(String)))

        If (Not (schema) Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet
            ' Only the schema is loaded into this scratch DataSet; the rows are read later by
            ' GetSerializationData.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table is added first, empty and under the schema's table name, so the
            ' Merge below fills this typed object with columns and constraints. If the schema has
            ' no table by that name, no typed table is made, and any table the schema does carry
            ' is added by Merge as a plain DataTable.
            If (Not (ds.Tables("760_092")) Is Nothing) Then
                Tables.Add(New _760_092DataTable(ds.Tables("760_092")))
            End If
            ' Set-level settings are copied from the schema so the rebuilt set matches the one
            ' that was serialized.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes the merge add the schema's columns, keys and
            ' constraints to the empty typed table, matched by name. With preserveChanges False,
            ' incoming values win on conflict.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' This must follow the merge. Before the merge the table has no columns, so every
            ' column field would stay Nothing and every typed accessor would fail.
            InitVars()

        Else
            ' With no schema in the stream, the default layout from code is used.
            InitClass()

        End If ' If (Not (schema) Is Nothing) Then
        ' Reads the serialized contents into whatever structure was set up above, so it has to run
        ' after both branches have finished.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field by name and then the table's column fields. If no table has
    ''' that name, the field becomes Nothing and the column binding is skipped. A table with that
    ''' name that is a plain DataTable would make the CType throw InvalidCastException. Friend so
    ''' that the deserializing constructor and Clone can call it.
    ''' </summary>
    Friend Sub InitVars()
        dt760_092 = CType(Tables("760_092"), _760_092DataTable)
        If Not (dt760_092 Is Nothing) Then
            dt760_092.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default layout for a new set. EnforceConstraints True makes the table's unique
    ''' constraint and its AllowDBNull and MaxLength rules apply as soon as rows are added or
    ''' changed.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_092"
        EnforceConstraints = True

        dt760_092 = New _760_092DataTable
        ' The typed instance is added to Tables and also kept in the field, so Tables("760_092")
        ' and the _760_092 property return the same object.
        Tables.Add(dt760_092)

        '== // PARTE GESTITA DALLA WIZARD 
        '== // PARTE NON GESTITA DALLA WIZARD 
    End Sub

    ''' <summary>
    ''' Returning False tells designer serialization not to persist the Tables collection as a
    ''' property value, since the constructors rebuild the table.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: relations are not persisted as a property value. This set defines none
    ''' anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the set's tables in collection order and returns the first one whose runtime type is
    ''' exactly objtype, or Nothing if none is. Object.Equals on Type objects is an identity check,
    ''' so a table of a subclass of objtype does not match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim table As DataTable

        For Each table In Tables
            ' Example: passing GetType(_760_092DataTable) returns the typed table built here,
            ' while passing GetType(DataTable) matches only a plain table, such as one that Merge
            ' added.
            If Object.Equals(table.GetType, objtype) Then
                Return table
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field and does no lookup by name, so it reflects the last InitClass or
    ''' InitVars run.
    ''' </summary>
    Public ReadOnly Property _760_092() As _760_092DataTable
        Get
            Return dt760_092
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure, including tables, columns and constraints, but no rows.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The clone gets bridator own table objects. InitVars points the cached field at the clone's
        ' table, so it does not keep referring to the source's.
        Dim cln As ds760_092 = CType(MyBase.Clone, ds760_092)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' This is the typed table for one data set. Bridator column fields are filled either by InitClass
    ''' for a new table or by InitVars after a schema merge.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_092DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column of the table. InitClass or InitVars fills them,
        ''' and every typed accessor in the row class reads and writes through them and never looks
        ''' up a column by name.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo_Coop As DataColumn
        Private dcTipologiaCoop_Coop As DataColumn
        Private dcQuotaImp_Coop As DataColumn
        Private dcQuotaUtile_Coop As DataColumn
        Private dcUtiAnte_Coop As DataColumn
        Private dcForzaQuadro As DataColumn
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
        ''' <summary>
        ''' Together with the key columns and Sys_NumArc, this field makes up the table's unique
        ''' key. See InitClass.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor for a new table. The name passed to the base constructor is the one InitVars
        ''' and the set look the table up by. The columns and constraint are built before the base
        ''' settings below are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_092")

            Call InitClass()

            ' These base settings are written the same way in the schema-copy constructor. The two
            ' blocks have to stay identical so that a table built in code and one rebuilt from a
            ' schema behave the same.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' This constructor creates the table with only bridator name and no columns. The columns, key
        ''' and constraints arrive afterwards, when the deserializing constructor runs Merge with
        ''' MissingSchemaAction.Add. InitVars must run after that merge, because before it every
        ''' column field here is Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Binds each cached field to the existing column of the same name. It is used after a
        ''' schema merge or a Clone, when the column objects were not created by InitClass.
        ''' </summary>
        Friend Sub InitVars()
            ' The DataColumnCollection indexer returns Nothing for an unknown name. The names here
            ' must therefore match those in InitClass exactly, or the matching field stays Nothing
            ' and its accessor fails.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo_Coop = Columns("Calcolo_Coop")
            dcTipologiaCoop_Coop = Columns("TipologiaCoop_Coop")
            dcQuotaImp_Coop = Columns("QuotaImp_Coop")
            dcQuotaUtile_Coop = Columns("QuotaUtile_Coop")
            dcUtiAnte_Coop = Columns("UtiAnte_Coop")
            dcForzaQuadro = Columns("ForzaQuadro")
            dcIrapCorr_Coop = Columns("IrapCorr_Coop")
            dcUtAnteIres_Coop = Columns("UtAnteIres_Coop")
            dcIresCorr_Coop = Columns("IresCorr_Coop")
            dcIresDif_Coop = Columns("IresDif_Coop")
            dcUtPerdEs_Coop = Columns("UtPerdEs_Coop")
            dcRisMin10_Coop = Columns("RisMin10_Coop")
            dcIresAum_Coop = Columns("IresAum_Coop")
            dcIresDiff_Coop = Columns("IresDiff_Coop")
            dcAccFondiPerc_Coop = Columns("AccFondiPerc_Coop")
            dcAccFondiCalc_Coop = Columns("AccFondiCalc_Coop")
            dcAccFondi_Coop = Columns("AccFondi_Coop")
            dcAccLegPerc_Coop = Columns("AccLegPerc_Coop")
            dcAccLegCalc_Coop = Columns("AccLegCalc_Coop")
            dcAccLeg_Coop = Columns("AccLeg_Coop")
            dcAccIndPerc_Coop = Columns("AccIndPerc_Coop")
            dcAccIndCalc_Coop = Columns("AccIndCalc_Coop")
            dcAccInd_Coop = Columns("AccInd_Coop")
            dcIrapInd_Coop = Columns("IrapInd_Coop")
            dcIrapEsPerc_Coop = Columns("IrapEsPerc_Coop")
            dcIrapEsCalc_Coop = Columns("IrapEsCalc_Coop")
            dcIrapEs_Coop = Columns("IrapEs_Coop")
            dcRivalSoc_Coop = Columns("RivalSoc_Coop")
            dcSommeRist_Coop = Columns("SommeRist_Coop")
            dcIresAnt_Coop = Columns("IresAnt_Coop")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

            '== // PARTE GESTITA DALLA WIZARD 
            '== // PARTE NON GESTITA DALLA WIZARD 
        End Sub

        ''' <summary>
        ''' Builds every column, in the order they appear in the table, and then the composite
        ''' unique key. It runs only from the parameterless constructor.
        ''' </summary>
        Private Sub InitClass()
            ' For string columns, MaxLength is enforced by DataTable when a value is assigned, and
            ' a longer string raises an ArgumentException. FLAG therefore accepts at most one
            ' character.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Example: DatVar holds at most six characters, so assigning a seven-character string
            ' to it fails, while OraVar allows four.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' "PK" is only an extended property, a marker for code that reads the column metadata.
            ' The real key is the UniqueConstraint at the end, which also includes Sys_NumArc and
            ' Sys_Identity, neither of which carries this marker.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' Numeric columns get no MaxLength. Their range comes from the storage type, so an
            ' Int16 column such as this one holds values from -32768 to 32767.
            dcCalcolo_Coop = New DataColumn("Calcolo_Coop", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcCalcolo_Coop)

            dcTipologiaCoop_Coop = New DataColumn("TipologiaCoop_Coop", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcTipologiaCoop_Coop)

            ' Decimal columns keep exact decimal values. The percentage-style columns further down
            ' use the same type.
            dcQuotaImp_Coop = New DataColumn("QuotaImp_Coop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcQuotaImp_Coop)

            dcQuotaUtile_Coop = New DataColumn("QuotaUtile_Coop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcQuotaUtile_Coop)

            ' Int64 column. Most of the amount columns below use this type.
            dcUtiAnte_Coop = New DataColumn("UtiAnte_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcUtiAnte_Coop)

            ' The only string column among the numeric group, limited to one character like FLAG
            ' and FlagEdit.
            dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            dcForzaQuadro.MaxLength = 1
            Columns.Add(dcForzaQuadro)

            dcIrapCorr_Coop = New DataColumn("IrapCorr_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIrapCorr_Coop)

            dcUtAnteIres_Coop = New DataColumn("UtAnteIres_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcUtAnteIres_Coop)

            dcIresCorr_Coop = New DataColumn("IresCorr_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIresCorr_Coop)

            dcIresDif_Coop = New DataColumn("IresDif_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIresDif_Coop)

            dcUtPerdEs_Coop = New DataColumn("UtPerdEs_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcUtPerdEs_Coop)

            dcRisMin10_Coop = New DataColumn("RisMin10_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcRisMin10_Coop)

            dcIresAum_Coop = New DataColumn("IresAum_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIresAum_Coop)

            dcIresDiff_Coop = New DataColumn("IresDiff_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIresDiff_Coop)

            ' The same pattern of three columns repeats for the AccFondi, AccLeg, AccInd and
            ' IrapEs groups: a Decimal Perc column, an Int16 Calc column, then an Int64 column.
            dcAccFondiPerc_Coop = New DataColumn("AccFondiPerc_Coop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccFondiPerc_Coop)

            dcAccFondiCalc_Coop = New DataColumn("AccFondiCalc_Coop", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccFondiCalc_Coop)

            dcAccFondi_Coop = New DataColumn("AccFondi_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccFondi_Coop)

            dcAccLegPerc_Coop = New DataColumn("AccLegPerc_Coop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccLegPerc_Coop)

            dcAccLegCalc_Coop = New DataColumn("AccLegCalc_Coop", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccLegCalc_Coop)

            dcAccLeg_Coop = New DataColumn("AccLeg_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccLeg_Coop)

            dcAccIndPerc_Coop = New DataColumn("AccIndPerc_Coop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccIndPerc_Coop)

            dcAccIndCalc_Coop = New DataColumn("AccIndCalc_Coop", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccIndCalc_Coop)

            dcAccInd_Coop = New DataColumn("AccInd_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcAccInd_Coop)

            dcIrapInd_Coop = New DataColumn("IrapInd_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIrapInd_Coop)

            dcIrapEsPerc_Coop = New DataColumn("IrapEsPerc_Coop", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIrapEsPerc_Coop)

            dcIrapEsCalc_Coop = New DataColumn("IrapEsCalc_Coop", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIrapEsCalc_Coop)

            dcIrapEs_Coop = New DataColumn("IrapEs_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIrapEs_Coop)

            dcRivalSoc_Coop = New DataColumn("RivalSoc_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcRivalSoc_Coop)

            dcSommeRist_Coop = New DataColumn("SommeRist_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcSommeRist_Coop)

            dcIresAnt_Coop = New DataColumn("IresAnt_Coop", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            '== // PARTE GESTITA DALLA WIZARD 
            Columns.Add(dcIresAnt_Coop)

            ' Three-character string that is part of the unique key but carries no "PK" marker.
            ' Null is allowed here because AllowDBNull is left at its default.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' Auto-increment starting at 1 with step 1, numbered per table instance. Three rows
            ' created in a new table get 1, 2 and 3, assigned when each row is created by NewRow,
            ' even before it is added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Required, with no default and no auto-increment. A row must have it set before
            ' Add_760_092Row, otherwise adding the row raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Passing True as the last argument makes this constraint the table's PrimaryKey, with
            ' the five columns in this order. FindByKey depends on that order. Two rows may share
            ' the three key strings and Sys_NumArc as long as their Sys_Identity values differ.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_092", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
            '== // PARTE GESTITA DALLA WIZARD 
        End Sub

        ''' <summary>
        ''' Each column property returns its cached field unchanged, so it is Nothing until
        ''' InitClass or InitVars has run on this table instance.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calcolo_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcCalcolo_Coop
            End Get
        End Property

        Public ReadOnly Property TipologiaCoop_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcTipologiaCoop_Coop
            End Get
        End Property

        Public ReadOnly Property QuotaImp_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcQuotaImp_Coop
            End Get
        End Property

        Public ReadOnly Property QuotaUtile_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcQuotaUtile_Coop
            End Get
        End Property

        Public ReadOnly Property UtiAnte_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcUtiAnte_Coop
            End Get
        End Property

        Public ReadOnly Property ForzaQuadroColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcForzaQuadro
            End Get
        End Property

        Public ReadOnly Property IrapCorr_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIrapCorr_Coop
            End Get
        End Property

        Public ReadOnly Property UtAnteIres_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcUtAnteIres_Coop
            End Get
        End Property

        Public ReadOnly Property IresCorr_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIresCorr_Coop
            End Get
        End Property

        Public ReadOnly Property IresDif_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIresDif_Coop
            End Get
        End Property

        Public ReadOnly Property UtPerdEs_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcUtPerdEs_Coop
            End Get
        End Property

        Public ReadOnly Property RisMin10_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcRisMin10_Coop
            End Get
        End Property

        Public ReadOnly Property IresAum_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIresAum_Coop
            End Get
        End Property

        Public ReadOnly Property IresDiff_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIresDiff_Coop
            End Get
        End Property

        Public ReadOnly Property AccFondiPerc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccFondiPerc_Coop
            End Get
        End Property

        Public ReadOnly Property AccFondiCalc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccFondiCalc_Coop
            End Get
        End Property

        Public ReadOnly Property AccFondi_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccFondi_Coop
            End Get
        End Property

        Public ReadOnly Property AccLegPerc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccLegPerc_Coop
            End Get
        End Property

        Public ReadOnly Property AccLegCalc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccLegCalc_Coop
            End Get
        End Property

        Public ReadOnly Property AccLeg_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccLeg_Coop
            End Get
        End Property

        Public ReadOnly Property AccIndPerc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccIndPerc_Coop
            End Get
        End Property

        Public ReadOnly Property AccIndCalc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccIndCalc_Coop
            End Get
        End Property

        Public ReadOnly Property AccInd_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcAccInd_Coop
            End Get
        End Property

        Public ReadOnly Property IrapInd_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIrapInd_Coop
            End Get
        End Property

        Public ReadOnly Property IrapEsPerc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIrapEsPerc_Coop
            End Get
        End Property

        Public ReadOnly Property IrapEsCalc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIrapEsCalc_Coop
            End Get
        End Property

        Public ReadOnly Property IrapEs_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIrapEs_Coop
            End Get
        End Property

        Public ReadOnly Property RivalSoc_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcRivalSoc_Coop
            End Get
        End Property

        Public ReadOnly Property SommeRist_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcSommeRist_Coop
            End Get
        End Property

        Public ReadOnly Property IresAnt_CoopColumn() As DataColumn
            Get
                '== // PARTE GESTITA DALLA WIZARD 
                Return dcIresAnt_Coop
            End Get
        End Property

        ''' <summary>
        ''' Key column of the unique constraint; see the remark on its column definition.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Row count of the table, including rows marked deleted but not yet accepted, as
        ''' Rows.Count counts them.
        ''' </summary>
        Public Overloads ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so table(0) gives the first row already typed. The index follows Rows
        ''' order, and an index out of range throws from DataRowCollection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_092Row
            Get
                Return CType(Rows(index), _760_092Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies columns and constraints but not rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The clone has bridator own column objects. InitVars rebinds every cached column field to
            ' them, so typed accessors on the clone do not read the source table's columns.
            Dim cln As _760_092DataTable = CType(MyBase.Clone, _760_092DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder below, so the DirectCast always gets a typed row.
        ''' The row is detached until Add_760_092Row is called, although its Sys_Identity value has
        ''' already been taken.
        ''' </summary>
        Public Function New_760_092Row() As _760_092Row
            Return DirectCast(Me.NewRow, _760_092Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove removes the row outright, with the same effect as Delete
        ''' followed by AcceptChanges. No Deleted row is left behind for an update to act on.
        ''' </summary>
        Public Sub Remove_760_092Row(ByVal row As _760_092Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the row against the unique key and the non-null columns. A duplicate key
        ''' raises ConstraintException, and a missing Sys_NumDic raises NoNullAllowedException.
        ''' </summary>
        Public Sub Add_760_092Row(ByVal row As _760_092Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. The items are the rows as DataRow objects, so
        ''' they need a cast to the typed row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this override for every row it creates, including rows loaded by Merge
        ''' or deserialization, so every row of this table is a _760_092Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_092Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable the row type, for example for arrays returned by Select, so those arrays
        ''' can be cast to the typed row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_092Row)
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key set by the unique constraint, passing the
        ''' values in the constraint's column order. It returns Nothing when no row matches.
        ''' Rows.Find throws MissingPrimaryKeyException if the table has no primary key, as can
        ''' happen when a merged schema brings no key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_092Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_092Row)
        End Function
    End Class

    ''' <summary>
    ''' This is the typed row. Every property reads and writes through the column objects cached on
    ''' bridator own table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_092Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, taken from the row builder when the row is created. A row stays tied to
        ''' the table it was built for, and its accessors use that table's column fields.
        ''' </summary>
        Private dt760_092 As _760_092DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The owning table is cached once, so each accessor reaches bridator column without a
            ' lookup by name.
            dt760_092 = CType(Me.Table, _760_092DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the current cell value and the column name to a base-class helper
        ''' chosen by the column's type. Each setter passes the current cell, the new value and the
        ''' column name to SetField, and the conversion and storing are left to those helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_092.FLAGColumn), dt760_092.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' FLAG is limited to one character by the column's MaxLength.
                SetField(Me(dt760_092.FLAGColumn), Value, dt760_092.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' DatVar allows six characters and OraVar four, as set in InitClass.
                Return GetFieldString(Me(dt760_092.DatVarColumn), dt760_092.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.DatVarColumn), Value, dt760_092.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_092.OraVarColumn), dt760_092.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.OraVarColumn), Value, dt760_092.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_092.FlagEditColumn), dt760_092.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.FlagEditColumn), Value, dt760_092.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A key part. Changing it on a row already in the table is checked against the unique
        ''' constraint, so a value that duplicates another row's full key raises
        ''' ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_092.ChiavePadreDicColumn), dt760_092.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.ChiavePadreDicColumn), Value, dt760_092.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_092.ChiavePadreCustomColumn), dt760_092.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.ChiavePadreCustomColumn), Value, dt760_092.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_092.ChiaveCustomColumn), dt760_092.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.ChiaveCustomColumn), Value, dt760_092.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns are read through GetFieldShort, which takes no bolNegative flag, so this
        ''' property has no indexed overload.
        ''' </summary>
        Public Property Calcolo_Coop() As Int16
            Get
                Return GetFieldShort(Me(dt760_092.Calcolo_CoopColumn), dt760_092.Calcolo_CoopColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '== // PARTE GESTITA DALLA WIZARD 
                If Not ("0|1").Contains(Value.ToString) Then
                    ' Reached when Value.ToString is not a substring of "0|1". An Int16 never
                    ' prints as "|", so only 0 and 1 pass, while 2, 10 or -1 end up here. The
                    ' message box is modal and nothing is stored, so the row keeps its previous
                    ' value and the caller gets no exception.
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calcolo_Coop della tabella 760_092")
                Else
                    ' The value is stored only after it has passed the allowed-value check.
                    SetField(Me(dt760_092.Calcolo_CoopColumn), Value, dt760_092.Calcolo_CoopColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipologiaCoop_Coop() As Int16
            Get
                Return GetFieldShort(Me(dt760_092.TipologiaCoop_CoopColumn), dt760_092.TipologiaCoop_CoopColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '== // PARTE GESTITA DALLA WIZARD 
                If Not ("0|1|2|3|4|5|6|7|8|9").Contains(Value.ToString) Then
                    ' Same substring check against "0|1|2|3|4|5|6|7|8|9". Any value from 0 to 9
                    ' passes, while 10 prints as "10", which never occurs because each digit is
                    ' followed by "|". Rejected values show the message box and leave the cell
                    ' unchanged.
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna TipologiaCoop_Coop della tabella 760_092")
                Else
                    SetField(Me(dt760_092.TipologiaCoop_CoopColumn), Value, dt760_092.TipologiaCoop_CoopColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the last argument to GetFieldDec. The indexed overload
        ''' below reads the same column with a flag chosen by the caller.
        ''' </summary>
        Public Property QuotaImp_Coop() As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.QuotaImp_CoopColumn), dt760_092.QuotaImp_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.QuotaImp_CoopColumn), Value, dt760_092.QuotaImp_CoopColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: it differs from the plain property only in handing bolNegative to
        ''' GetFieldDec. What the flag changes is up to that helper.
        ''' </summary>
        Public ReadOnly Property QuotaImp_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.QuotaImp_CoopColumn), dt760_092.QuotaImp_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuotaUtile_Coop() As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.QuotaUtile_CoopColumn), dt760_092.QuotaUtile_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.QuotaUtile_CoopColumn), Value, dt760_092.QuotaUtile_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuotaUtile_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.QuotaUtile_CoopColumn), dt760_092.QuotaUtile_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 columns are read through GetFieldlong with the same False default and the same
        ''' overload pattern as the Decimal columns.
        ''' </summary>
        Public Property UtiAnte_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.UtiAnte_CoopColumn), dt760_092.UtiAnte_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.UtiAnte_CoopColumn), Value, dt760_092.UtiAnte_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtiAnte_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.UtiAnte_CoopColumn), dt760_092.UtiAnte_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' One-character string with no allowed-value check. Only the column's MaxLength limits it.
        ''' </summary>
        Public Property ForzaQuadro() As String
            Get
                Return GetFieldString(Me(dt760_092.ForzaQuadroColumn), dt760_092.ForzaQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.ForzaQuadroColumn), Value, dt760_092.ForzaQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike Calcolo_Coop and TipologiaCoop_Coop, the amount setters accept any Int64 value
        ''' without a check.
        ''' </summary>
        Public Property IrapCorr_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IrapCorr_CoopColumn), dt760_092.IrapCorr_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IrapCorr_CoopColumn), Value, dt760_092.IrapCorr_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IrapCorr_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IrapCorr_CoopColumn), dt760_092.IrapCorr_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtAnteIres_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.UtAnteIres_CoopColumn), dt760_092.UtAnteIres_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.UtAnteIres_CoopColumn), Value, dt760_092.UtAnteIres_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtAnteIres_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.UtAnteIres_CoopColumn), dt760_092.UtAnteIres_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IresCorr_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresCorr_CoopColumn), dt760_092.IresCorr_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IresCorr_CoopColumn), Value, dt760_092.IresCorr_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IresCorr_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresCorr_CoopColumn), dt760_092.IresCorr_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IresDif_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresDif_CoopColumn), dt760_092.IresDif_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IresDif_CoopColumn), Value, dt760_092.IresDif_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IresDif_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresDif_CoopColumn), dt760_092.IresDif_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property UtPerdEs_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.UtPerdEs_CoopColumn), dt760_092.UtPerdEs_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.UtPerdEs_CoopColumn), Value, dt760_092.UtPerdEs_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property UtPerdEs_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.UtPerdEs_CoopColumn), dt760_092.UtPerdEs_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RisMin10_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.RisMin10_CoopColumn), dt760_092.RisMin10_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.RisMin10_CoopColumn), Value, dt760_092.RisMin10_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RisMin10_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.RisMin10_CoopColumn), dt760_092.RisMin10_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IresAum_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresAum_CoopColumn), dt760_092.IresAum_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IresAum_CoopColumn), Value, dt760_092.IresAum_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IresAum_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresAum_CoopColumn), dt760_092.IresAum_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IresDiff_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresDiff_CoopColumn), dt760_092.IresDiff_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IresDiff_CoopColumn), Value, dt760_092.IresDiff_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IresDiff_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresDiff_CoopColumn), dt760_092.IresDiff_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal Perc column of the AccFondi group, read through GetFieldDec with the usual
        ''' bolNegative overload.
        ''' </summary>
        Public Property AccFondiPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.AccFondiPerc_CoopColumn), dt760_092.AccFondiPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccFondiPerc_CoopColumn), Value, dt760_092.AccFondiPerc_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccFondiPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.AccFondiPerc_CoopColumn), dt760_092.AccFondiPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 Calc column. It is read through GetFieldShort and, unlike Calcolo_Coop, its setter
        ''' has no allowed-value check, so any Int16 reaches SetField.
        ''' </summary>
        Public Property AccFondiCalc_Coop() As Int16
            Get
                Return GetFieldShort(Me(dt760_092.AccFondiCalc_CoopColumn), dt760_092.AccFondiCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccFondiCalc_CoopColumn), Value, dt760_092.AccFondiCalc_CoopColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int64 column that closes the AccFondi group. The AccLeg, AccInd and IrapEs groups repeat
        ''' this Perc, Calc and amount layout.
        ''' </summary>
        Public Property AccFondi_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.AccFondi_CoopColumn), dt760_092.AccFondi_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccFondi_CoopColumn), Value, dt760_092.AccFondi_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccFondi_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.AccFondi_CoopColumn), dt760_092.AccFondi_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccLegPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.AccLegPerc_CoopColumn), dt760_092.AccLegPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccLegPerc_CoopColumn), Value, dt760_092.AccLegPerc_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccLegPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.AccLegPerc_CoopColumn), dt760_092.AccLegPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccLegCalc_Coop() As Int16
            Get
                Return GetFieldShort(Me(dt760_092.AccLegCalc_CoopColumn), dt760_092.AccLegCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccLegCalc_CoopColumn), Value, dt760_092.AccLegCalc_CoopColumn.ColumnName)
            End Set
        End Property

        Public Property AccLeg_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.AccLeg_CoopColumn), dt760_092.AccLeg_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccLeg_CoopColumn), Value, dt760_092.AccLeg_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccLeg_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.AccLeg_CoopColumn), dt760_092.AccLeg_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccIndPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.AccIndPerc_CoopColumn), dt760_092.AccIndPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccIndPerc_CoopColumn), Value, dt760_092.AccIndPerc_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccIndPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.AccIndPerc_CoopColumn), dt760_092.AccIndPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccIndCalc_Coop() As Int16
            Get
                Return GetFieldShort(Me(dt760_092.AccIndCalc_CoopColumn), dt760_092.AccIndCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccIndCalc_CoopColumn), Value, dt760_092.AccIndCalc_CoopColumn.ColumnName)
            End Set
        End Property

        Public Property AccInd_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.AccInd_CoopColumn), dt760_092.AccInd_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.AccInd_CoopColumn), Value, dt760_092.AccInd_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccInd_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.AccInd_CoopColumn), dt760_092.AccInd_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount with the usual plain and bolNegative accessors and no check on write.
        ''' </summary>
        Public Property IrapInd_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IrapInd_CoopColumn), dt760_092.IrapInd_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IrapInd_CoopColumn), Value, dt760_092.IrapInd_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IrapInd_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IrapInd_CoopColumn), dt760_092.IrapInd_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IrapEsPerc_Coop() As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.IrapEsPerc_CoopColumn), dt760_092.IrapEsPerc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IrapEsPerc_CoopColumn), Value, dt760_092.IrapEsPerc_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IrapEsPerc_Coop(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_092.IrapEsPerc_CoopColumn), dt760_092.IrapEsPerc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int16 Calc column of the IrapEs group, with no bolNegative overload and no allowed-value
        ''' check, like the other Calc columns.
        ''' </summary>
        Public Property IrapEsCalc_Coop() As Int16
            Get
                Return GetFieldShort(Me(dt760_092.IrapEsCalc_CoopColumn), dt760_092.IrapEsCalc_CoopColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IrapEsCalc_CoopColumn), Value, dt760_092.IrapEsCalc_CoopColumn.ColumnName)
            End Set
        End Property

        Public Property IrapEs_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IrapEs_CoopColumn), dt760_092.IrapEs_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IrapEs_CoopColumn), Value, dt760_092.IrapEs_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IrapEs_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IrapEs_CoopColumn), dt760_092.IrapEs_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount. The plain getter passes False to GetFieldlong.
        ''' </summary>
        Public Property RivalSoc_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.RivalSoc_CoopColumn), dt760_092.RivalSoc_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.RivalSoc_CoopColumn), Value, dt760_092.RivalSoc_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RivalSoc_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.RivalSoc_CoopColumn), dt760_092.RivalSoc_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SommeRist_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.SommeRist_CoopColumn), dt760_092.SommeRist_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.SommeRist_CoopColumn), Value, dt760_092.SommeRist_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SommeRist_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.SommeRist_CoopColumn), dt760_092.SommeRist_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last amount column of the group, with the same pair of getter overloads.
        ''' </summary>
        Public Property IresAnt_Coop() As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresAnt_CoopColumn), dt760_092.IresAnt_CoopColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                '== // PARTE GESTITA DALLA WIZARD 
                SetField(Me(dt760_092.IresAnt_CoopColumn), Value, dt760_092.IresAnt_CoopColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IresAnt_Coop(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_092.IresAnt_CoopColumn), dt760_092.IresAnt_CoopColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Key part with at most three characters and no "PK" marker. Changing it is checked
        ''' against the unique key like the other key columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_092.Sys_NumArcColumn), dt760_092.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_092.Sys_NumArcColumn), Value, dt760_092.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity gets its value from the auto-increment when the row is created, but the
        ''' setter can still overwrite it. On a row in the table, a value that repeats another row's
        ''' full key raises ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' Int32 columns are read through GetFieldInt, which takes no bolNegative flag.
                Return GetFieldInt(Me(dt760_092.Sys_IdentityColumn), dt760_092.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_092.Sys_IdentityColumn), Value, dt760_092.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required column with no default. It has to be set through this property before the row
        ''' is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_092.Sys_NumDicColumn), dt760_092.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_092.Sys_NumDicColumn), Value, dt760_092.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        '== // PARTE GESTITA DALLA WIZARD 
        '== // PARTE NON GESTITA DALLA WIZARD 
    End Class
End Class
