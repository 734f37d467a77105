' Defines a serializable typed DataSet holding one typed table named "760_368", together with that
' table's typed table and row classes. When built with New, the set runs InitClass, which creates
' the table; the table's own InitClass then creates every column and the five-column primary key.
' When rebuilt from serialization info, it creates an empty typed table instead, brings columns in
' through Merge, and then binds its fields to the columns by name with InitVars. Rows read and
' write cells by going from the row to its table's column accessors, so those column fields must
' be bound before any row property is used. Clone on either the set or the table rebinds the
' fields for the same reason.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
''' <summary>
''' Serializable lets the set be rebuilt through the serialization constructor below, and
''' DebuggerStepThrough makes the debugger step over this code instead of into it.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_368
    Inherits DataSetBase

#Region " Fields "
    ''' <summary>
    ''' Typed handle on the single table. InitClass sets it on fresh construction, InitVars sets it
    ''' after deserialization or cloning, and the _760_368 property returns it. It stays Nothing if
    ''' the set holds no table named "760_368".
    ''' </summary>
    Private dt760_368 As _760_368DataTable
#End Region

#Region " Constructor "
    ''' <summary>
    ''' Parameterless construction always yields a set whose table, columns and primary key are
    ''' already in place, with constraint checking switched on.
    ''' </summary>
    Public Sub New()

        ' Structure first: after this call the table and all its columns exist and the table field
        ' is bound.
        Call InitClass()

    End Sub
#End Region

#Region " Serialization "
    ''' <summary>
    ''' Deserialization constructor. The "XmlSchema" entry decides the path. When it is present, the
    ''' schema is parsed into a scratch DataSet and its structure is poured into this instance. When
    ''' it is absent, the set is built exactly as the parameterless constructor builds it. Either
    ''' way GetSerializationData runs last, so the columns exist before any row data arrive.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws a SerializationException when the info has no "XmlSchema" entry at all,
        ' so only an entry whose value is Nothing reaches the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' A schema of Nothing means no structure was serialized, so nothing can be merged and the
        ' class builds its own.
        If Not (strSchema Is Nothing) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The schema text is only parsed into the scratch set here; no rows come from it.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is created through its table-only constructor, which takes the name
            ' but builds no columns; the columns arrive with the Merge below. If the schema has no
            ' "760_368" table, nothing is added and the field later stays Nothing.
            If Not (ds.Tables("760_368") Is Nothing) Then
                Me.Tables.Add(New _760_368DataTable(ds.Tables("760_368")))
            End If
            ' Name and constraint switch come from the serialized schema instead of the defaults
            ' InitClass would set. For example, a schema saved with EnforceConstraints False
            ' leaves checking off in this set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so with MissingSchemaAction.Add the empty typed table
            ' receives the schema's columns. Tables the typed set does not define are added as
            ' plain DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binding must follow Merge: before it the typed table has no columns, so every
            ' Columns(name) lookup would return Nothing.
            Call InitVars()
        Else
            ' No schema: fall back to the same structure the parameterless constructor builds.
            Call InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist; this step runs on both
        ' paths.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

#Region " Workers "
    ''' <summary>
    ''' Rebinds the table field by name and then lets the table rebind its own column fields.
    ''' Deserialization and cloning call it, because there the objects in the set are not the ones
    ''' InitClass created. A missing table leaves the field Nothing and skips the column binding.
    ''' </summary>
    Friend Sub InitVars()
        ' CType on the looked-up table passes Nothing through as Nothing, but a table of that name
        ' that is not a _760_368DataTable makes it throw InvalidCastException.
        dt760_368 = CType(Me.Tables("760_368"), _760_368DataTable)
        If Not (dt760_368 Is Nothing) Then
            dt760_368.InitVars()
        End If
    End Sub
    ''' <summary>
    ''' Fresh construction only. The table's parameterless constructor runs the table's own
    ''' InitClass, so the table already has every column and its primary key when it is added here.
    ''' EnforceConstraints True makes the unique key checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_368"
        Me.EnforceConstraints = True

        dt760_368 = New _760_368DataTable()
        Me.Tables.Add(dt760_368)

    End Sub
    ''' <summary>
    ''' Returning False keeps design-time serializers that follow the ShouldSerialize pattern from
    ''' writing out the Tables collection; the structure is rebuilt by code and by the serialized
    ''' schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Same for Relations; this set defines no relations in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Linear search over the set's tables, comparing exact runtime types, so a table of a derived
    ''' type does not match a base-type argument. It returns the first match, or Nothing when none
    ''' matches. For example, GetType(_760_368DataTable) returns the single typed table of a freshly
    ''' built set.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Tables are walked in collection order; besides the typed table, the set can hold plain
        ' tables that a Merge added.
        For Each dt As System.Data.DataTable In Me.Tables
            If dt.GetType().Equals(objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing

    End Function
#End Region

#Region " Tabelle "
    ''' <summary>
    ''' Typed access to the table. It returns whatever InitClass or InitVars last stored, so it is
    ''' Nothing when the table is absent.
    ''' </summary>
    Public ReadOnly Property _760_368() As _760_368DataTable
        Get
            Return dt760_368
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The base Clone copies the structure, without rows, into a new instance of this type.
    ''' InitVars then points the clone's field at the table the clone actually holds, so the clone's
    ''' _760_368 property does not hand back this set's table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The cast back to ds760_368 works because the base Clone creates an instance of the
        ' runtime type.
        Dim cln As ds760_368 = CType(MyBase.Clone, ds760_368)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Tabella 368
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_368DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Columns "
        ''' <summary>
        ''' Column handles, one per column, declared in the order InitClass adds them. Each one is
        ''' either created by InitClass or looked up by name in InitVars. The Column accessors and
        ''' every row property read these fields, so a handle left Nothing breaks the matching row
        ''' property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcH_ValBeniStru As DataColumn
        Private dcH_CompAttProf As DataColumn
        Private dcH_AltriProv As DataColumn
        Private dcH_PlusvPatr As DataColumn
        Private dcH_TotComp As DataColumn
        Private dcH_QuoAmmBeniCosto As DataColumn
        Private dcH_QuoAmmBeniCostoC2 As DataColumn
        Private dcH_CanoniLocFin As DataColumn
        Private dcH_CanoniLocFinC2 As DataColumn
        Private dcH_CanoniLocNoFin As DataColumn
        Private dcH_SpeseImmob As DataColumn
        Private dcH_SpeseLavDip As DataColumn
        Private dcH_CompCorrTerzi As DataColumn
        Private dcH_IntPas As DataColumn
        Private dcH_Consumi As DataColumn
        Private dcH_SpeAlb As DataColumn
        Private dcH_SpeRapp As DataColumn
        Private dcH_SpeMaster As DataColumn
        Private dcH_MinPatr As DataColumn
        Private dcH_AltreSpe As DataColumn
        Private dcH_AltreSpeIrap As DataColumn
        Private dcH_AltreSpeIarpPers As DataColumn
        Private dcH_AltreSpeIMU As DataColumn
        Private dcH_TotSpese As DataColumn
        Private dcH_SpeLavCont As DataColumn
        Private dcEsenteIva As DataColumn
        Private dcVolAff As DataColumn
        Private dcAltreOp As DataColumn
        Private dcIva As DataColumn
        Private dcIvaDiCuiAnniPrec As DataColumn
        Private dcIvaDiCuiAnnoCorr As DataColumn
        Private dcAltraIva As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region " Costructors "
        ''' <summary>
        ''' Full construction, used by the set's InitClass: it names the table "760_368", creates
        ''' all columns and the key, then fills settings kept in base-class properties.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_368")
            InitClass()
            ' These base-class settings are fixed literals, identical in both constructors.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Shell construction, used on deserialization. Only the source table's name is taken; no
        ''' columns and no key are created here, which is why the set merges the schema afterwards
        ''' and then calls InitVars. The base-class settings match the parameterless constructor, so
        ''' both paths carry the same values.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
#End Region

#Region " Workers "
        ''' <summary>
        ''' Each name must match the one used in InitClass exactly. A name missing from the schema
        ''' makes Columns(...) return Nothing. That field stays Nothing, and so does bridator ...Column
        ''' accessor.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcH_ValBeniStru = Me.Columns("H_ValBeniStru")
            dcH_CompAttProf = Me.Columns("H_CompAttProf")
            dcH_AltriProv = Me.Columns("H_AltriProv")
            dcH_PlusvPatr = Me.Columns("H_PlusvPatr")
            dcH_TotComp = Me.Columns("H_TotComp")
            dcH_QuoAmmBeniCosto = Me.Columns("H_QuoAmmBeniCosto")
            dcH_QuoAmmBeniCostoC2 = Me.Columns("H_QuoAmmBeniCostoC2")
            dcH_CanoniLocFin = Me.Columns("H_CanoniLocFin")
            dcH_CanoniLocFinC2 = Me.Columns("H_CanoniLocFinC2")
            dcH_CanoniLocNoFin = Me.Columns("H_CanoniLocNoFin")
            dcH_SpeseImmob = Me.Columns("H_SpeseImmob")
            dcH_SpeseLavDip = Me.Columns("H_SpeseLavDip")
            dcH_CompCorrTerzi = Me.Columns("H_CompCorrTerzi")
            dcH_IntPas = Me.Columns("H_IntPas")
            dcH_Consumi = Me.Columns("H_Consumi")
            dcH_SpeAlb = Me.Columns("H_SpeAlb")
            dcH_SpeRapp = Me.Columns("H_SpeRapp")
            dcH_SpeMaster = Me.Columns("H_SpeMaster")
            dcH_MinPatr = Me.Columns("H_MinPatr")
            dcH_AltreSpe = Me.Columns("H_AltreSpe")
            dcH_AltreSpeIrap = Me.Columns("H_AltreSpeIrap")
            dcH_AltreSpeIarpPers = Me.Columns("H_AltreSpeIarpPers")
            dcH_AltreSpeIMU = Me.Columns("H_AltreSpeIMU")
            dcH_TotSpese = Me.Columns("H_TotSpese")
            dcH_SpeLavCont = Me.Columns("H_SpeLavCont")
            dcEsenteIva = Me.Columns("EsenteIva")
            dcVolAff = Me.Columns("VolAff")
            dcAltreOp = Me.Columns("AltreOp")
            dcIva = Me.Columns("Iva")
            dcIvaDiCuiAnniPrec = Me.Columns("IvaDiCuiAnniPrec")
            dcIvaDiCuiAnnoCorr = Me.Columns("IvaDiCuiAnnoCorr")
            dcAltraIva = Me.Columns("AltraIva")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Builds the schema of a fresh table. The order of Columns.Add calls is the table's column
        ''' order, from ordinal 0 for FLAG to ordinal 41 for Sys_NumDic, and positional access
        ''' follows it.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to String columns only. Storing a longer value is rejected with an
            ' ArgumentException, so "AB" in FLAG, whose limit is 1, fails while "A" fits.
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Six characters at most; a seven-character value is rejected the same way.
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' OraVar accepts up to four characters.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' ChiavePadreDic holds up to four characters and the two Custom key columns up to
            ' three each; together with Sys_NumArc, these limits bound the string parts of the
            ' primary key.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only a marker in ExtendedProperties, and DataTable itself does not
            ' act on it. The key actually enforced is the constraint added at the end of this
            ' method, which also includes Sys_NumArc and Sys_Identity, two columns that carry no
            ' such marker.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Amount columns are Long and keep the default AllowDBNull, so they may hold DBNull.
            ' How a null comes back through a row property is decided by the base-class
            ' GetFieldlong.
            dcH_ValBeniStru = New DataColumn("H_ValBeniStru", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_ValBeniStru)

            dcH_CompAttProf = New DataColumn("H_CompAttProf", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CompAttProf)

            dcH_AltriProv = New DataColumn("H_AltriProv", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltriProv)

            dcH_PlusvPatr = New DataColumn("H_PlusvPatr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_PlusvPatr)

            dcH_TotComp = New DataColumn("H_TotComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_TotComp)

            dcH_QuoAmmBeniCosto = New DataColumn("H_QuoAmmBeniCosto", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_QuoAmmBeniCosto)

            dcH_QuoAmmBeniCostoC2 = New DataColumn("H_QuoAmmBeniCostoC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_QuoAmmBeniCostoC2)

            dcH_CanoniLocFin = New DataColumn("H_CanoniLocFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CanoniLocFin)

            dcH_CanoniLocFinC2 = New DataColumn("H_CanoniLocFinC2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CanoniLocFinC2)

            dcH_CanoniLocNoFin = New DataColumn("H_CanoniLocNoFin", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CanoniLocNoFin)

            dcH_SpeseImmob = New DataColumn("H_SpeseImmob", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeseImmob)

            dcH_SpeseLavDip = New DataColumn("H_SpeseLavDip", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeseLavDip)

            dcH_CompCorrTerzi = New DataColumn("H_CompCorrTerzi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_CompCorrTerzi)

            dcH_IntPas = New DataColumn("H_IntPas", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_IntPas)

            dcH_Consumi = New DataColumn("H_Consumi", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_Consumi)

            dcH_SpeAlb = New DataColumn("H_SpeAlb", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeAlb)

            dcH_SpeRapp = New DataColumn("H_SpeRapp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeRapp)

            dcH_SpeMaster = New DataColumn("H_SpeMaster", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeMaster)

            dcH_MinPatr = New DataColumn("H_MinPatr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_MinPatr)

            dcH_AltreSpe = New DataColumn("H_AltreSpe", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpe)

            dcH_AltreSpeIrap = New DataColumn("H_AltreSpeIrap", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpeIrap)

            dcH_AltreSpeIarpPers = New DataColumn("H_AltreSpeIarpPers", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpeIarpPers)

            dcH_AltreSpeIMU = New DataColumn("H_AltreSpeIMU", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_AltreSpeIMU)

            dcH_TotSpese = New DataColumn("H_TotSpese", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_TotSpese)

            dcH_SpeLavCont = New DataColumn("H_SpeLavCont", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcH_SpeLavCont)

            ' EsenteIva sits among the Long columns but is a one-character String, so its row
            ' property has no bolNegative overload.
            dcEsenteIva = New DataColumn("EsenteIva", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsenteIva.MaxLength = 1
            Me.Columns.Add(dcEsenteIva)

            dcVolAff = New DataColumn("VolAff", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcVolAff)

            dcAltreOp = New DataColumn("AltreOp", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltreOp)

            dcIva = New DataColumn("Iva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIva)

            dcIvaDiCuiAnniPrec = New DataColumn("IvaDiCuiAnniPrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnniPrec)

            dcIvaDiCuiAnnoCorr = New DataColumn("IvaDiCuiAnnoCorr", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIvaDiCuiAnnoCorr)

            dcAltraIva = New DataColumn("AltraIva", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAltraIva)

            ' Sys_NumArc is a three-character String and one of the five primary-key columns.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' The table numbers Sys_Identity itself: NewRow fills in 1 for the first row, then 2,
            ' 3 and so on in steps of 1, so rows created by this table get distinct values. A
            ' value set by hand can collide with one already used.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Because AutoIncrement always supplies a value at NewRow, the non-null rule only
            ' bites if the cell is cleared deliberately.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and may not be null, so it must be set before the row is
            ' added; otherwise Rows.Add fails with NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' A single unique constraint over five columns, flagged as primary key. This makes the
            ' five columns the table's PrimaryKey, which Rows.Find uses, and also forbids nulls in
            ' them. Uniqueness applies to the combination: two rows with the same three key
            ' strings and Sys_NumArc are still distinct when their Sys_Identity values differ, for
            ' example 1 and 2. The order of this array is the order in which FindByKey must supply
            ' values.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_368", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub
#End Region

#Region " Column Accessors "
        ''' <summary>
        ''' Row properties go through these accessors on every read and write, so each accessor is
        ''' the single point where a row reaches its column of the table.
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

        Public ReadOnly Property H_ValBeniStruColumn() As DataColumn
            Get
                Return dcH_ValBeniStru
            End Get
        End Property

        Public ReadOnly Property H_CompAttProfColumn() As DataColumn
            Get
                Return dcH_CompAttProf
            End Get
        End Property

        Public ReadOnly Property H_AltriProvColumn() As DataColumn
            Get
                Return dcH_AltriProv
            End Get
        End Property

        Public ReadOnly Property H_PlusvPatrColumn() As DataColumn
            Get
                Return dcH_PlusvPatr
            End Get
        End Property

        Public ReadOnly Property H_TotCompColumn() As DataColumn
            Get
                Return dcH_TotComp
            End Get
        End Property

        Public ReadOnly Property H_QuoAmmBeniCostoColumn() As DataColumn
            Get
                Return dcH_QuoAmmBeniCosto
            End Get
        End Property

        Public ReadOnly Property H_QuoAmmBeniCostoC2Column() As DataColumn
            Get
                Return dcH_QuoAmmBeniCostoC2
            End Get
        End Property

        Public ReadOnly Property H_CanoniLocFinColumn() As DataColumn
            Get
                Return dcH_CanoniLocFin
            End Get
        End Property

        Public ReadOnly Property H_CanoniLocFinC2Column() As DataColumn
            Get
                Return dcH_CanoniLocFinC2
            End Get
        End Property

        Public ReadOnly Property H_CanoniLocNoFinColumn() As DataColumn
            Get
                Return dcH_CanoniLocNoFin
            End Get
        End Property

        Public ReadOnly Property H_SpeseImmobColumn() As DataColumn
            Get
                Return dcH_SpeseImmob
            End Get
        End Property

        Public ReadOnly Property H_SpeseLavDipColumn() As DataColumn
            Get
                Return dcH_SpeseLavDip
            End Get
        End Property

        Public ReadOnly Property H_CompCorrTerziColumn() As DataColumn
            Get
                Return dcH_CompCorrTerzi
            End Get
        End Property

        Public ReadOnly Property H_IntPasColumn() As DataColumn
            Get
                Return dcH_IntPas
            End Get
        End Property

        Public ReadOnly Property H_ConsumiColumn() As DataColumn
            Get
                Return dcH_Consumi
            End Get
        End Property

        Public ReadOnly Property H_SpeAlbColumn() As DataColumn
            Get
                Return dcH_SpeAlb
            End Get
        End Property

        Public ReadOnly Property H_SpeRappColumn() As DataColumn
            Get
                Return dcH_SpeRapp
            End Get
        End Property

        Public ReadOnly Property H_SpeMasterColumn() As DataColumn
            Get
                Return dcH_SpeMaster
            End Get
        End Property

        Public ReadOnly Property H_MinPatrColumn() As DataColumn
            Get
                Return dcH_MinPatr
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeColumn() As DataColumn
            Get
                Return dcH_AltreSpe
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeIrapColumn() As DataColumn
            Get
                Return dcH_AltreSpeIrap
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeIarpPersColumn() As DataColumn
            Get
                Return dcH_AltreSpeIarpPers
            End Get
        End Property

        Public ReadOnly Property H_AltreSpeIMUColumn() As DataColumn
            Get
                Return dcH_AltreSpeIMU
            End Get
        End Property

        Public ReadOnly Property H_TotSpeseColumn() As DataColumn
            Get
                Return dcH_TotSpese
            End Get
        End Property

        Public ReadOnly Property H_SpeLavContColumn() As DataColumn
            Get
                Return dcH_SpeLavCont
            End Get
        End Property

        Public ReadOnly Property EsenteIvaColumn() As DataColumn
            Get
                Return dcEsenteIva
            End Get
        End Property

        Public ReadOnly Property VolAffColumn() As DataColumn
            Get
                Return dcVolAff
            End Get
        End Property

        Public ReadOnly Property AltreOpColumn() As DataColumn
            Get
                Return dcAltreOp
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As DataColumn
            Get
                Return dcIva
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrecColumn() As DataColumn
            Get
                Return dcIvaDiCuiAnniPrec
            End Get
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorrColumn() As DataColumn
            Get
                Return dcIvaDiCuiAnnoCorr
            End Get
        End Property

        Public ReadOnly Property AltraIvaColumn() As DataColumn
            Get
                Return dcAltraIva
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Key column: while constraints are enforced, changing it on a row already in the table is
        ''' checked against the primary key, and a value that duplicates another row's full key
        ''' raises ConstraintException.
        ''' </summary>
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

#End Region

#Region " Public Properties "
        ''' <summary>
        ''' Same number as Rows.Count, which still includes rows marked Deleted, because Delete
        ''' keeps such rows in the collection until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default indexer, so t(0) returns the first row. The cast holds because NewRowFromBuilder
        ''' builds every row of this table as a _760_368Row; an index outside 0 to Count - 1 throws
        ''' from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_368Row
            Get
                Return CType(Me.Rows(index), _760_368Row)
            End Get
        End Property
#End Region

#Region " Table Methods "
        ''' <summary>
        ''' The base Clone creates a new table of this type with the same structure and no rows.
        ''' InitVars then rebinds the column fields to the clone's own columns, so rows of the clone
        ''' do not reach into this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_368DataTable = CType(MyBase.Clone, _760_368DataTable)
            cln.InitVars()
            Return cln
        End Function
        ''' <summary>
        ''' Returns a detached typed row. It is not in Rows until Add_760_368Row is called, but
        ''' Sys_Identity already holds the next number.
        ''' </summary>
        Public Function New_760_368Row() As _760_368Row
            Return CType(Me.NewRow, _760_368Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike Delete on the row, which
        ''' leaves it marked Deleted until AcceptChanges, this leaves no trace for later change
        ''' tracking.
        ''' </summary>
        Public Sub Remove_760_368Row(ByVal row As _760_368Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding runs the table's checks. A null Sys_NumDic raises NoNullAllowedException, and a
        ''' row created by another table is rejected with ArgumentException. While constraints are
        ''' enforced, a duplicate five-column key raises ConstraintException.
        ''' </summary>
        Public Sub Add_760_368Row(ByVal row As _760_368Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Shadows hides any base GetEnumerator while satisfying IEnumerable, so For Each over the
        ''' table walks Rows directly; each item comes as an Object that can be cast to _760_368Row.
        ''' </summary>
        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region " TypedRowBuilder "
        ''' <summary>
        ''' DataTable calls this whenever it needs a new row object, as in NewRow and when loading
        ''' or merging data, so rows of this table are _760_368Row and the casts in Item,
        ''' New_760_368Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The builder carries the link to this table, which the row constructor reads back
            ' through Me.Table.
            Return New _760_368Row(builder)
        End Function
        ''' <summary>
        ''' This tells DataTable which type to use for bridator row arrays. It must name the same type as
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_368Row)
        End Function
#End Region

        ''' <summary>
        ''' Looks up one row by its full primary key, passing the five arguments in the constraint's
        ''' column order. For example, FindByKey("0001", "001", "002", "001", 3) matches only a row
        ''' where all five values are equal. It returns Nothing when no row matches; if the table
        ''' has no primary key, Rows.Find throws MissingPrimaryKeyException.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_368Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_368Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each column has a property that reads and writes its cell through the owning
    ''' table's column accessors, leaving conversion to the base-class GetField and SetField
    ''' helpers. Long columns also get a read-only overload that passes a bolNegative flag on to
    ''' GetFieldlong.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_368Row
        Inherits DataRowBase
#Region " Fields "
        ''' <summary>
        ''' Owning table, cached once at construction. Every property goes through its column
        ''' accessors, so that table's column fields must be bound by InitClass or InitVars before
        ''' any property is used.
        ''' </summary>
        Private dt760_368 As _760_368DataTable
#End Region

#Region " Constructors "
        ''' <summary>
        ''' Reached through NewRowFromBuilder; the builder already ties the row to its table, so
        ''' Me.Table is set even while the row is still detached.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_368 = CType(Me.Table, _760_368DataTable)
        End Sub
#End Region

#Region " Property "

        ''' <summary>
        ''' String getters pass the current cell, read through the row indexer, together with the
        ''' column name to GetFieldString; any conversion or null handling happens there. Reading
        ''' any cell of a row marked Deleted throws DeletedRowInaccessibleException from the
        ''' indexer.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.FLAGColumn), dt760_368.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Me(column) is evaluated before anything is stored, so SetField receives the old
                ' cell value alongside Value and the column name.
                Me.SetField(Me(dt760_368.FLAGColumn), Value, dt760_368.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.DatVarColumn), dt760_368.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.DatVarColumn), Value, dt760_368.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.OraVarColumn), dt760_368.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.OraVarColumn), Value, dt760_368.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.FlagEditColumn), dt760_368.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.FlagEditColumn), Value, dt760_368.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.ChiavePadreDicColumn), dt760_368.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.ChiavePadreDicColumn), Value, dt760_368.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.ChiavePadreCustomColumn), dt760_368.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.ChiavePadreCustomColumn), Value, dt760_368.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.ChiaveCustomColumn), dt760_368.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.ChiaveCustomColumn), Value, dt760_368.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless Long getter always passes False as bolNegative, so H_ValBeniStru
        ''' returns the same as H_ValBeniStru(False); what the flag changes is decided inside
        ''' GetFieldlong.
        ''' </summary>
        Public Property H_ValBeniStru() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_ValBeniStruColumn), dt760_368.H_ValBeniStruColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is typed Long, so the column never receives a fraction; SetField gets the
                ' previous value as well.
                Me.SetField(Me(dt760_368.H_ValBeniStruColumn), Value, dt760_368.H_ValBeniStruColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that exposes the flag; it has no setter, and both overloads read the
        ''' same column.
        ''' </summary>
        Public ReadOnly Property H_ValBeniStru(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_ValBeniStruColumn), dt760_368.H_ValBeniStruColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_CompAttProf() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CompAttProfColumn), dt760_368.H_CompAttProfColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_CompAttProfColumn), Value, dt760_368.H_CompAttProfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_CompAttProf(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CompAttProfColumn), dt760_368.H_CompAttProfColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_AltriProv() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltriProvColumn), dt760_368.H_AltriProvColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_AltriProvColumn), Value, dt760_368.H_AltriProvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_AltriProv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltriProvColumn), dt760_368.H_AltriProvColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_PlusvPatr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_PlusvPatrColumn), dt760_368.H_PlusvPatrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_PlusvPatrColumn), Value, dt760_368.H_PlusvPatrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_PlusvPatr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_PlusvPatrColumn), dt760_368.H_PlusvPatrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_TotComp is stored like any other amount; nothing in this row computes it from other
        ''' columns, so callers must write it themselves.
        ''' </summary>
        Public Property H_TotComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_TotCompColumn), dt760_368.H_TotCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_TotCompColumn), Value, dt760_368.H_TotCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_TotComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_TotCompColumn), dt760_368.H_TotCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_QuoAmmBeniCosto() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_QuoAmmBeniCostoColumn), dt760_368.H_QuoAmmBeniCostoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_QuoAmmBeniCostoColumn), Value, dt760_368.H_QuoAmmBeniCostoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_QuoAmmBeniCosto(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_QuoAmmBeniCostoColumn), dt760_368.H_QuoAmmBeniCostoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_QuoAmmBeniCostoC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_QuoAmmBeniCostoC2Column), dt760_368.H_QuoAmmBeniCostoC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_QuoAmmBeniCostoC2Column), Value, dt760_368.H_QuoAmmBeniCostoC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_QuoAmmBeniCostoC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_QuoAmmBeniCostoC2Column), dt760_368.H_QuoAmmBeniCostoC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_CanoniLocFin() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CanoniLocFinColumn), dt760_368.H_CanoniLocFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_CanoniLocFinColumn), Value, dt760_368.H_CanoniLocFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_CanoniLocFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CanoniLocFinColumn), dt760_368.H_CanoniLocFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_CanoniLocFinC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CanoniLocFinC2Column), dt760_368.H_CanoniLocFinC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_CanoniLocFinC2Column), Value, dt760_368.H_CanoniLocFinC2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_CanoniLocFinC2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CanoniLocFinC2Column), dt760_368.H_CanoniLocFinC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_CanoniLocNoFin() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CanoniLocNoFinColumn), dt760_368.H_CanoniLocNoFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_CanoniLocNoFinColumn), Value, dt760_368.H_CanoniLocNoFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_CanoniLocNoFin(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CanoniLocNoFinColumn), dt760_368.H_CanoniLocNoFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_SpeseImmob() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeseImmobColumn), dt760_368.H_SpeseImmobColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_SpeseImmobColumn), Value, dt760_368.H_SpeseImmobColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_SpeseImmob(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeseImmobColumn), dt760_368.H_SpeseImmobColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_SpeseLavDip() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeseLavDipColumn), dt760_368.H_SpeseLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_SpeseLavDipColumn), Value, dt760_368.H_SpeseLavDipColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_SpeseLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeseLavDipColumn), dt760_368.H_SpeseLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_CompCorrTerzi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CompCorrTerziColumn), dt760_368.H_CompCorrTerziColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_CompCorrTerziColumn), Value, dt760_368.H_CompCorrTerziColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_CompCorrTerzi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_CompCorrTerziColumn), dt760_368.H_CompCorrTerziColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_IntPas() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_IntPasColumn), dt760_368.H_IntPasColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_IntPasColumn), Value, dt760_368.H_IntPasColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_IntPas(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_IntPasColumn), dt760_368.H_IntPasColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_Consumi() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_ConsumiColumn), dt760_368.H_ConsumiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_ConsumiColumn), Value, dt760_368.H_ConsumiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_Consumi(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_ConsumiColumn), dt760_368.H_ConsumiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_SpeAlb() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeAlbColumn), dt760_368.H_SpeAlbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_SpeAlbColumn), Value, dt760_368.H_SpeAlbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_SpeAlb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeAlbColumn), dt760_368.H_SpeAlbColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_SpeRapp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeRappColumn), dt760_368.H_SpeRappColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_SpeRappColumn), Value, dt760_368.H_SpeRappColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_SpeRapp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeRappColumn), dt760_368.H_SpeRappColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_SpeMaster() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeMasterColumn), dt760_368.H_SpeMasterColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_SpeMasterColumn), Value, dt760_368.H_SpeMasterColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_SpeMaster(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeMasterColumn), dt760_368.H_SpeMasterColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_MinPatr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_MinPatrColumn), dt760_368.H_MinPatrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_MinPatrColumn), Value, dt760_368.H_MinPatrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_MinPatr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_MinPatrColumn), dt760_368.H_MinPatrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_AltreSpe() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeColumn), dt760_368.H_AltreSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_AltreSpeColumn), Value, dt760_368.H_AltreSpeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_AltreSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeColumn), dt760_368.H_AltreSpeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_AltreSpeIrap() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeIrapColumn), dt760_368.H_AltreSpeIrapColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_AltreSpeIrapColumn), Value, dt760_368.H_AltreSpeIrapColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_AltreSpeIrap(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeIrapColumn), dt760_368.H_AltreSpeIrapColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_AltreSpeIarpPers() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeIarpPersColumn), dt760_368.H_AltreSpeIarpPersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_AltreSpeIarpPersColumn), Value, dt760_368.H_AltreSpeIarpPersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_AltreSpeIarpPers(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeIarpPersColumn), dt760_368.H_AltreSpeIarpPersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_AltreSpeIMU() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeIMUColumn), dt760_368.H_AltreSpeIMUColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_AltreSpeIMUColumn), Value, dt760_368.H_AltreSpeIMUColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_AltreSpeIMU(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_AltreSpeIMUColumn), dt760_368.H_AltreSpeIMUColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_TotSpese, likewise, is a plain stored value that is not computed here.
        ''' </summary>
        Public Property H_TotSpese() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_TotSpeseColumn), dt760_368.H_TotSpeseColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_TotSpeseColumn), Value, dt760_368.H_TotSpeseColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_TotSpese(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_TotSpeseColumn), dt760_368.H_TotSpeseColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_SpeLavCont() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeLavContColumn), dt760_368.H_SpeLavContColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.H_SpeLavContColumn), Value, dt760_368.H_SpeLavContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_SpeLavCont(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.H_SpeLavContColumn), dt760_368.H_SpeLavContColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain String property with no bolNegative overload, matching its one-character String
        ''' column.
        ''' </summary>
        Public Property EsenteIva() As String
            Get
                Return Me.GetFieldString(Me(dt760_368.EsenteIvaColumn), dt760_368.EsenteIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.EsenteIvaColumn), Value, dt760_368.EsenteIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VolAff and the Long properties after it follow the same pairing as the H_ ones: a
        ''' read-write property plus a read-only overload taking bolNegative.
        ''' </summary>
        Public Property VolAff() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.VolAffColumn), dt760_368.VolAffColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.VolAffColumn), Value, dt760_368.VolAffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VolAff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.VolAffColumn), dt760_368.VolAffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltreOp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.AltreOpColumn), dt760_368.AltreOpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.AltreOpColumn), Value, dt760_368.AltreOpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltreOp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.AltreOpColumn), dt760_368.AltreOpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Iva, IvaDiCuiAnniPrec and IvaDiCuiAnnoCorr are each stored independently; this class
        ''' enforces no relation between them.
        ''' </summary>
        Public Property Iva() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.IvaColumn), dt760_368.IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.IvaColumn), Value, dt760_368.IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.IvaColumn), dt760_368.IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaDiCuiAnniPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.IvaDiCuiAnniPrecColumn), dt760_368.IvaDiCuiAnniPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.IvaDiCuiAnniPrecColumn), Value, dt760_368.IvaDiCuiAnniPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.IvaDiCuiAnniPrecColumn), dt760_368.IvaDiCuiAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IvaDiCuiAnnoCorr() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.IvaDiCuiAnnoCorrColumn), dt760_368.IvaDiCuiAnnoCorrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.IvaDiCuiAnnoCorrColumn), Value, dt760_368.IvaDiCuiAnnoCorrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaDiCuiAnnoCorr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.IvaDiCuiAnnoCorrColumn), dt760_368.IvaDiCuiAnnoCorrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltraIva() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.AltraIvaColumn), dt760_368.AltraIvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_368.AltraIvaColumn), Value, dt760_368.AltraIvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AltraIva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_368.AltraIvaColumn), dt760_368.AltraIvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is part of the key and limited to three characters: the column
                ' rejects a longer value, and the constraint rejects a duplicate key while
                ' constraints are enforced.
                Return Me.GetFieldString(Me(dt760_368.Sys_NumArcColumn), dt760_368.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_368.Sys_NumArcColumn), Value, dt760_368.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter writes straight into the auto-increment key column. A hand-set value equal to
        ''' another row's, with the other four key parts also equal, is rejected while constraints
        ''' are enforced.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' Read through GetFieldInt with no flag; a detached row from New_760_368Row
                ' already returns its assigned number.
                Return Me.GetFieldInt(Me(dt760_368.Sys_IdentityColumn), dt760_368.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_368.Sys_IdentityColumn), Value, dt760_368.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set before the row is added, because its column allows no null and
        ''' supplies no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_368.Sys_NumDicColumn), dt760_368.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_368.Sys_NumDicColumn), Value, dt760_368.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
