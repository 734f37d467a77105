' Defines a typed DataSet with one typed table, "760_399", which has 36 columns, plus the typed
' row class whose properties read and write those columns. A new dataset runs InitClass, which
' creates the table; the table's own InitClass builds every column and a five-column primary key.
' A deserialized dataset instead rebuilds the table from the stored XML schema, merges it in, and
' binds the column fields through the two InitVars methods. Rows come from the table's
' NewRowFromBuilder override and keep a reference to their typed table, so its column fields must
' be bound before any row property is used. Rows are found with FindByKey, and the Titolo,
' Criterio and IstrCol18 setters refuse values outside a short list by showing a message box.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed DataSet holding the single table "760_399" and bridator typed rows. DebuggerStepThrough makes
''' the debugger step over bridator members.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_399
    Inherits DataSetBase

#Region "Data Table objects"
    ''' <summary>
    ''' Holds the typed table that the _760_399 property returns. InitClass sets it on the normal
    ''' path and InitVars sets it on the deserialization and clone paths. It stays Nothing when a
    ''' deserialized schema has no table named "760_399".
    ''' </summary>
    Private dt760_399 As _760_399DataTable
#End Region

#Region "Constructors"
    ''' <summary>
    ''' Builds the schema in code, with no XML schema involved, so the typed table and all its
    ''' columns exist as soon as the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' This is the deserialization constructor. info must contain an "XmlSchema" entry, because
    ''' SerializationInfo.GetValue throws when the name is absent. Only an entry stored as Nothing
    ''' selects the InitClass branch.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim ds As DataSet
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ds = New DataSet
            ' The schema is loaded into a scratch DataSet rather than into this one, so the typed
            ' table can be registered under the same name before any columns arrive.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added first so the later Merge finds a table named "760_399"
            ' already present and fills that typed instance with columns. Otherwise Merge would
            ' add a plain DataTable, which the cast in InitVars could not convert. The new table
            ' carries only the name at this point.
            If Not (ds.Tables("760_399") Is Nothing) Then Tables.Add(New _760_399DataTable(ds.Tables("760_399")))

            ' The name and constraint mode come from the stored schema, not from the values
            ' InitClass would set. A dataset serialized with EnforceConstraints False therefore
            ' comes back the same way.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, columns found in the scratch
            ' schema but not in this dataset are added to the matching table. ReadXmlSchema loads
            ' no rows, so only schema moves here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' This must run after Merge, because until then the typed table has no columns and
            ' every bound field would be Nothing.
            InitVars()
        Else
            ' Used when the schema entry holds Nothing: the schema is built in code, as in the
            ' parameterless constructor.
            InitClass()
        End If

        ' The serialized data is read after the schema is in place, in both branches, so it lands
        ' in the typed table and bridator columns.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

    ''' <summary>
    ''' Rebinds the table field and, through the table's InitVars, every column field, looking them
    ''' up by name. It is called after schema-driven construction and after Clone, where the table
    ''' in Tables was not created by this instance's InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' The cast succeeds only when the table named "760_399" is a _760_399DataTable. A plain
        ' DataTable under that name raises InvalidCastException, while a missing table yields
        ' Nothing.
        dt760_399 = CType(Tables("760_399"), _760_399DataTable)
        ' With no table there are no columns to bind, so the table-level InitVars is skipped and
        ' the field stays Nothing.
        If Not (dt760_399 Is Nothing) Then dt760_399.InitVars()
    End Sub

    ''' <summary>
    ''' The table's constructor builds all columns and the primary key before Tables.Add puts the
    ''' table into this dataset.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_399"
        ' With constraints enforced, adding a row whose five key values equal those of an existing
        ' row raises a ConstraintException.
        EnforceConstraints = True

        dt760_399 = New _760_399DataTable
        Tables.Add(dt760_399)
    End Sub

    ''' <summary>
    ''' Returns False so the Tables collection is not treated as a property to persist. The table is
    ''' recreated by InitClass or from the stored schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations; this dataset declares no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly. It returns Nothing when
    ''' no table matches or when objtype is Nothing. For example, GetType(_760_399DataTable) returns
    ''' the single table, while GetType(DataTableBase) returns Nothing, because a base type is not
    ''' equal to the derived type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            ' Equals here is the shared Object.Equals, so Type objects are compared, not names.
            ' The cast requires the matched table to derive from DataTableBase.
            If Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        ' This is also reached when Tables is empty.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field, so the result reflects the last InitClass or InitVars call rather
    ''' than a fresh lookup in Tables.
    ''' </summary>
    Public ReadOnly Property _760_399() As _760_399DataTable
        Get
            Return dt760_399
        End Get
    End Property
    ''' <summary>
    ''' Returns a copy of the schema, without rows, cast back to ds760_399.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_399 = CType(MyBase.Clone, ds760_399)
        ' Rebinds the clone's table field so the clone's _760_399 property returns the table held
        ' in the clone's own Tables collection.
        cln.InitVars()

        Return cln
    End Function

    ''' <summary>
    ''' Typed table for "760_399". It builds bridator columns and primary key in code, exposes each
    ''' column and typed rows, and finds rows by the five-part key.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_399DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Variabili"
        ''' <summary>
        ''' There is one field per column, in the order InitClass adds them. Each is bound either by
        ''' InitClass, which creates the column, or by InitVars, which finds it by name. The
        ''' ...Column properties and every row property read these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcTitolo As DataColumn
        Private dcIstrCol2 As DataColumn
        Private dcCodBene As DataColumn
        Private dcDesBene As DataColumn
        Private dcCodEst As DataColumn
        Private dcPaeseEst As DataColumn
        Private dcQuotaPos As DataColumn
        Private dcCriterio As DataColumn
        Private dcValIni As DataColumn
        Private dcValFin As DataColumn
        Private dcValMax As DataColumn
        Private dcIstrCol18 As DataColumn
        Private dcQuotaPart As DataColumn
        Private dcCodFis As DataColumn
        Private dcCodFisAltri1 As DataColumn
        Private dcCodFisAltri2 As DataColumn
        Private dcBarCFAltri As DataColumn
        Private dcValMed As DataColumn
        Private dcGGIVAFE As DataColumn
        Private dcIVAFE As DataColumn
        Private dcMesiIVIE As DataColumn
        Private dcIVIE As DataColumn
        Private dcCredImp As DataColumn
        Private dcIVAFEDov As DataColumn
        Private dcIVIEDov As DataColumn
        Private dcSoloMonitor As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Costruttori"
        ''' <summary>
        ''' Used for a new table. InitClass builds the columns and key before the DataTableBase
        ''' settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_399")

            InitClass()

            ' Both constructors assign the same five settings, so a table rebuilt from a schema
            ' carries the same values as one built in code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the given table is taken; bridator columns and constraints are not
            ' copied here. They come from a later Merge, as in the dataset's serialization
            ' constructor.
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub
#End Region

#Region "Assegnazioni e Inizializzazioni delle colonne come variabili"
        ''' <summary>
        ''' Binds each field by column name. A column missing from the table leaves bridator field
        ''' Nothing, and the row property that uses it then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcTitolo = Columns("Titolo")
            dcIstrCol2 = Columns("IstrCol2")
            dcCodBene = Columns("CodBene")
            dcDesBene = Columns("DesBene")
            dcCodEst = Columns("CodEst")
            dcPaeseEst = Columns("PaeseEst")
            dcQuotaPos = Columns("QuotaPos")
            dcCriterio = Columns("Criterio")
            dcValIni = Columns("ValIni")
            dcValFin = Columns("ValFin")
            dcValMax = Columns("ValMax")
            dcIstrCol18 = Columns("IstrCol18")
            dcQuotaPart = Columns("QuotaPart")
            dcCodFis = Columns("CodFis")
            dcCodFisAltri1 = Columns("CodFisAltri1")
            dcCodFisAltri2 = Columns("CodFisAltri2")
            dcBarCFAltri = Columns("BarCFAltri")
            dcValMed = Columns("ValMed")
            dcGGIVAFE = Columns("GGIVAFE")
            dcIVAFE = Columns("IVAFE")
            dcMesiIVIE = Columns("MesiIVIE")
            dcIVIE = Columns("IVIE")
            dcCredImp = Columns("CredImp")
            dcIVAFEDov = Columns("IVAFEDov")
            dcIVIEDov = Columns("IVIEDov")
            dcSoloMonitor = Columns("SoloMonitor")
            ' On the schema path, the AutoIncrement and AllowDBNull settings of Sys_Identity and
            ' Sys_NumDic come from the stored schema, not from InitClass.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub
#End Region

#Region "Inizializzazione delle colonne e OnRowChanging/Deleting"
        ''' <summary>
        ''' Creates the 36 columns in a fixed order, each as a mapped element with no expression,
        ''' and then adds the five-column primary key. This order is the order of Columns and of
        ''' each row's ItemArray.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to String columns. Assigning a longer value, such as "AB" to FLAG,
            ' makes the column raise an ArgumentException instead of truncating the value.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar takes at most 6 characters and OraVar at most 4. Both are text columns, so
            ' the column itself accepts any content within that length.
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
            ' The "PK" extended property marks ChiavePadreDic, ChiavePadreCustom and ChiaveCustom.
            ' Sys_NumArc and Sys_Identity are also in the primary key but do not carry this
            ' marker.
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
            ' Titolo, Criterio and IstrCol18 are Int16 columns, and the column accepts any Int16.
            ' The 0 to 5 and 0 to 6 limits exist only in the row setters, so values written
            ' through the row indexer or a Merge are not checked.
            dcTitolo = New DataColumn("Titolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTitolo)
            dcIstrCol2 = New DataColumn("IstrCol2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIstrCol2.MaxLength = 1
            Columns.Add(dcIstrCol2)
            dcCodBene = New DataColumn("CodBene", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodBene.MaxLength = 2
            Columns.Add(dcCodBene)
            dcDesBene = New DataColumn("DesBene", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDesBene.MaxLength = 40
            Columns.Add(dcDesBene)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodEst.MaxLength = 3
            Columns.Add(dcCodEst)
            dcPaeseEst = New DataColumn("PaeseEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPaeseEst.MaxLength = 24
            Columns.Add(dcPaeseEst)
            ' QuotaPos and QuotaPart are Decimal. ValIni, ValFin, ValMax, ValMed, IVAFE, IVIE,
            ' CredImp, IVAFEDov and IVIEDov are Int64 and hold whole numbers only.
            dcQuotaPos = New DataColumn("QuotaPos", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPos)
            dcCriterio = New DataColumn("Criterio", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCriterio)
            dcValIni = New DataColumn("ValIni", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValIni)
            dcValFin = New DataColumn("ValFin", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValFin)
            dcValMax = New DataColumn("ValMax", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValMax)
            dcIstrCol18 = New DataColumn("IstrCol18", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIstrCol18)
            dcQuotaPart = New DataColumn("QuotaPart", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuotaPart)
            ' CodFis, CodFisAltri1 and CodFisAltri2 each allow up to 16 characters.
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            Columns.Add(dcCodFis)
            dcCodFisAltri1 = New DataColumn("CodFisAltri1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisAltri1.MaxLength = 16
            Columns.Add(dcCodFisAltri1)
            dcCodFisAltri2 = New DataColumn("CodFisAltri2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFisAltri2.MaxLength = 16
            Columns.Add(dcCodFisAltri2)
            dcBarCFAltri = New DataColumn("BarCFAltri", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcBarCFAltri.MaxLength = 1
            Columns.Add(dcBarCFAltri)
            dcValMed = New DataColumn("ValMed", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcValMed)
            dcGGIVAFE = New DataColumn("GGIVAFE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcGGIVAFE)
            dcIVAFE = New DataColumn("IVAFE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVAFE)
            ' MesiIVIE is a two-character string, unlike GGIVAFE, which is Int16. Bridator values
            ' compare as text, not as numbers.
            dcMesiIVIE = New DataColumn("MesiIVIE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMesiIVIE.MaxLength = 2
            Columns.Add(dcMesiIVIE)
            dcIVIE = New DataColumn("IVIE", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVIE)
            dcCredImp = New DataColumn("CredImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCredImp)
            dcIVAFEDov = New DataColumn("IVAFEDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVAFEDov)
            dcIVIEDov = New DataColumn("IVIEDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIVIEDov)
            dcSoloMonitor = New DataColumn("SoloMonitor", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSoloMonitor.MaxLength = 1
            Columns.Add(dcSoloMonitor)
            ' Sys_NumArc is a three-character key column. As part of the primary key, it must hold
            ' a value before a row is added, like the other key columns.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Rows created by NewRow get Sys_Identity values 1, 2, 3 and so on, from seed 1 and
            ' step 1, unless a value is assigned explicitly. The counter belongs to each table
            ' instance.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment. A row must be given a value before
            ' Rows.Add, which otherwise raises a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)



            ' The final True makes this the primary key, which Rows.Find in FindByKey relies on.
            ' Bridator column order fixes the order of the FindByKey arguments. Rows that keep their
            ' automatic Sys_Identity differ in the key even when the other four columns match.
            Constraints.Add(New UniqueConstraint("Uqc760_399", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region

#Region "Proprieta' per accedere direttamente alle singole colonne"
        ''' <summary>
        ''' These ...Column properties return the bound fields unchanged. On a table built from a
        ''' schema, they return Nothing until InitVars has run.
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
        Public ReadOnly Property TitoloColumn() As DataColumn
            Get
                Return dcTitolo
            End Get
        End Property
        Public ReadOnly Property IstrCol2Column() As DataColumn
            Get
                Return dcIstrCol2
            End Get
        End Property
        Public ReadOnly Property CodBeneColumn() As DataColumn
            Get
                Return dcCodBene
            End Get
        End Property
        Public ReadOnly Property DesBeneColumn() As DataColumn
            Get
                Return dcDesBene
            End Get
        End Property
        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property
        Public ReadOnly Property PaeseEstColumn() As DataColumn
            Get
                Return dcPaeseEst
            End Get
        End Property
        Public ReadOnly Property QuotaPosColumn() As DataColumn
            Get
                Return dcQuotaPos
            End Get
        End Property
        Public ReadOnly Property CriterioColumn() As DataColumn
            Get
                Return dcCriterio
            End Get
        End Property
        Public ReadOnly Property ValIniColumn() As DataColumn
            Get
                Return dcValIni
            End Get
        End Property
        Public ReadOnly Property ValFinColumn() As DataColumn
            Get
                Return dcValFin
            End Get
        End Property
        Public ReadOnly Property ValMaxColumn() As DataColumn
            Get
                Return dcValMax
            End Get
        End Property
        Public ReadOnly Property IstrCol18Column() As DataColumn
            Get
                Return dcIstrCol18
            End Get
        End Property
        Public ReadOnly Property QuotaPartColumn() As DataColumn
            Get
                Return dcQuotaPart
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property CodFisAltri1Column() As DataColumn
            Get
                Return dcCodFisAltri1
            End Get
        End Property
        Public ReadOnly Property CodFisAltri2Column() As DataColumn
            Get
                Return dcCodFisAltri2
            End Get
        End Property
        Public ReadOnly Property BarCFAltriColumn() As DataColumn
            Get
                Return dcBarCFAltri
            End Get
        End Property
        Public ReadOnly Property ValMedColumn() As DataColumn
            Get
                Return dcValMed
            End Get
        End Property
        Public ReadOnly Property GGIVAFEColumn() As DataColumn
            Get
                Return dcGGIVAFE
            End Get
        End Property
        Public ReadOnly Property IVAFEColumn() As DataColumn
            Get
                Return dcIVAFE
            End Get
        End Property
        Public ReadOnly Property MesiIVIEColumn() As DataColumn
            Get
                Return dcMesiIVIE
            End Get
        End Property
        Public ReadOnly Property IVIEColumn() As DataColumn
            Get
                Return dcIVIE
            End Get
        End Property
        Public ReadOnly Property CredImpColumn() As DataColumn
            Get
                Return dcCredImp
            End Get
        End Property
        Public ReadOnly Property IVAFEDovColumn() As DataColumn
            Get
                Return dcIVAFEDov
            End Get
        End Property
        Public ReadOnly Property IVIEDovColumn() As DataColumn
            Get
                Return dcIVIEDov
            End Get
        End Property
        Public ReadOnly Property SoloMonitorColumn() As DataColumn
            Get
                Return dcSoloMonitor
            End Get
        End Property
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
#End Region

#Region "Proprieta' Items"
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges removes
        ''' them, so it can exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Returns the row at that position in Rows, cast to the typed row. A deleted row is
        ''' returned too, and reading its fields raises DeletedRowInaccessibleException. An index
        ''' outside 0 to Count - 1 raises IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_399Row
            Get
                Return CType(Rows(index), _760_399Row)
            End Get
        End Property
#End Region

#Region "Methods"
        Public Overrides Function Clone() As DataTable
            ' The base clone copies columns and constraints but no rows.
            Dim cln As _760_399DataTable = CType(MyBase.Clone, _760_399DataTable)

            ' The clone's column fields are rebound by name to the clone's own columns, so bridator
            ' rows do not read columns of this table.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a _760_399Row. It stays
        ''' detached, holding column defaults, until Add_760_399Row puts it in the table.
        ''' </summary>
        Public Function New_760_399Row() As _760_399Row
            Return CType(NewRow(), _760_399Row)
        End Function

        Public Sub Remove_760_399Row(ByVal row As _760_399Row)
            ' Rows.Remove takes the row out entirely instead of marking it Deleted. A row removed
            ' this way does not appear among the table's changes afterwards.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_399Row(ByVal row As _760_399Row)
            ' Rows.Add checks the row against the table. A key equal to an existing row's, a
            ' missing Sys_NumDic or key value, or a row that already belongs to a table raises an
            ' exception, and the row is not added.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows as untyped DataRow objects, including rows marked Deleted. A For Each
        ''' over the table therefore needs a cast to _760_399Row to use the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return (Rows.GetEnumerator)
        End Function

#End Region

#Region "Factory"
        ''' <summary>
        ''' The DataTable calls this whenever it creates a row, so every row of this table is a
        ''' _760_399Row and the casts in Item, New_760_399Row and FindByKey hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_399Row(builder)
        End Function

        ''' <summary>
        ''' Lets the DataTable build arrays typed as _760_399Row, for example when it returns
        ''' selected rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_399Row)
        End Function

#End Region

#Region "IndexOf e Find"
        ''' <summary>
        ''' Looks the row up through the primary key, so the arguments follow the key's column
        ''' order. FindByKey("A1", "B", "C", "001", 3) matches only a row with those five values,
        ''' compared under the table's CaseSensitive setting, and otherwise returns Nothing. A row
        ''' marked Deleted is not found.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_399Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_399Row)
        End Function

#End Region

    End Class
    ''' <summary>
    ''' Typed row class. Each property reads or writes one cell of this row through its table's
    ''' column fields and the DataRowBase GetField... and SetField helpers.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_399Row
        Inherits DataRowBase

#Region "Variables"
        ''' <summary>
        ''' Caches the owning table as the typed class, so properties reach its column fields
        ''' without a cast on each access.
        ''' </summary>
        Private dt760_399 As _760_399DataTable
#End Region

#Region "Costruttori"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.new(rb)
            ' Table is already set by the DataRowBuilder base constructor. The cast holds because
            ' rows are created only through this table's NewRowFromBuilder.
            dt760_399 = CType(Table, _760_399DataTable)
        End Sub
#End Region

#Region "Proprieta delle colonne"
        ''' <summary>
        ''' Direzione del record
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Each getter passes the current cell value and the column name to a DataRowBase
                ' helper for the property's type. On a Deleted row, the indexer raises
                ' DeletedRowInaccessibleException before the helper runs.
                Return GetFieldString(Me(dt760_399.FLAGColumn), dt760_399.FLAGColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                ' Each setter passes the cell's current value, the new value and the column name
                ' to SetField. FLAG's column allows one character.
                SetField(Me(dt760_399.FLAGColumn), Value, dt760_399.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Data di caricamento
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_399.DatVarColumn), dt760_399.DatVarColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.DatVarColumn), Value, dt760_399.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Ora di caricamento
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_399.OraVarColumn), dt760_399.OraVarColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.OraVarColumn), Value, dt760_399.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag di modificabilita'
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_399.FlagEditColumn), dt760_399.FlagEditColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.FlagEditColumn), Value, dt760_399.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Chiave tabella padre della design
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_399.ChiavePadreDicColumn), dt760_399.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.ChiavePadreDicColumn), Value, dt760_399.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Chiave padre naturale
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_399.ChiavePadreCustomColumn), dt760_399.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.ChiavePadreCustomColumn), Value, dt760_399.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_399.ChiaveCustomColumn), dt760_399.ChiaveCustomColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.ChiaveCustomColumn), Value, dt760_399.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Titolo della record
        ''' </summary>
        Public Property Titolo() As Int16
            Get
                ' No list check applies when reading, so a Titolo value stored by other means,
                ' such as a Merge, is returned as it is.
                Return GetFieldShort(Me(dt760_399.TitoloColumn), dt760_399.TitoloColumn.ColumnName)
            End Get
            Set(Byval Value As Int16)
                ' A value is accepted only when bridator decimal text occurs inside "0|1|2|3|4|5". So 0
                ' to 5 pass, while 12 and -1 fail, because no two characters of the list form "12"
                ' or "-1". A rejected value shows a blocking message box and leaves the stored
                ' Titolo unchanged. The setter does not throw, so a caller only sees the rejection
                ' by reading the field back.
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Titolo della tabella 760_399", value.ToString))
                Else
                    SetField(Me(dt760_399.TitoloColumn), Value, dt760_399.TitoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property IstrCol2() As String
            Get
                Return GetFieldString(Me(dt760_399.IstrCol2Column), dt760_399.IstrCol2Column.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.IstrCol2Column), Value, dt760_399.IstrCol2Column.ColumnName)
            End Set
        End Property
        Public Property CodBene() As String
            Get
                Return GetFieldString(Me(dt760_399.CodBeneColumn), dt760_399.CodBeneColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.CodBeneColumn), Value, dt760_399.CodBeneColumn.ColumnName)
            End Set
        End Property
        Public Property DesBene() As String
            Get
                Return GetFieldString(Me(dt760_399.DesBeneColumn), dt760_399.DesBeneColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.DesBeneColumn), Value, dt760_399.DesBeneColumn.ColumnName)
            End Set
        End Property
        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(dt760_399.CodEstColumn), dt760_399.CodEstColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.CodEstColumn), Value, dt760_399.CodEstColumn.ColumnName)
            End Set
        End Property
        Public Property PaeseEst() As String
            Get
                Return GetFieldString(Me(dt760_399.PaeseEstColumn), dt760_399.PaeseEstColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.PaeseEstColumn), Value, dt760_399.PaeseEstColumn.ColumnName)
            End Set
        End Property
        Public Property QuotaPos() As Decimal
            Get
                ' This plain getter always passes False as the last helper argument. The overload
                ' below passes the caller's flag instead.
                Return GetFieldDec(Me(dt760_399.QuotaPosColumn), dt760_399.QuotaPosColumn.ColumnName, False)
            End Get
            Set(Byval Value As Decimal)
                SetField(Me(dt760_399.QuotaPosColumn), Value, dt760_399.QuotaPosColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only variant forwards bolNegative to GetFieldDec. Writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property QuotaPos(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_399.QuotaPosColumn), dt760_399.QuotaPosColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' codice identificativo del criterio di valorizzazione della quota. Valori ammessi:
        ''' 0=partecipazione in società residente
        ''' 1=partecipazione al fondo comune di investimento mobiliare o a quote di investimento
        ''' 2=titolo atipico (solo monitoraggio)
        ''' 3=partecipazione in società residente esente da monitoraggio
        ''' 4=partecipazione al fondo comune di investimento mobiliare o a quote di investimento
        ''' 5=partecipazione in società non residente
        ''' 6=altri strumenti finanziari (solo monitoraggio)
        ''' </summary>
        Public Property Criterio() As Int16
            Get
                Return GetFieldShort(Me(dt760_399.CriterioColumn), dt760_399.CriterioColumn.ColumnName)
            End Get
            Set(Byval Value As Int16)
                ' Uses the same substring test as Titolo with a list ending at 6, so 0 to 6 are
                ' stored. A value such as 7 or 10 only raises the message box; "10" fails because
                ' the list contains no "1" followed directly by "0".
                If Not ("0|1|2|3|4|5|6").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Criterio della tabella 760_399", value.ToString))
                Else
                    SetField(Me(dt760_399.CriterioColumn), Value, dt760_399.CriterioColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property ValIni() As Int64
            Get
                ' Int64 columns are read with GetFieldlong, again passing False unless the
                ' bolNegative overload is used.
                Return GetFieldlong(Me(dt760_399.ValIniColumn), dt760_399.ValIniColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.ValIniColumn), Value, dt760_399.ValIniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValIni(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValIniColumn), dt760_399.ValIniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ValFin() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValFinColumn), dt760_399.ValFinColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.ValFinColumn), Value, dt760_399.ValFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValFin(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValFinColumn), dt760_399.ValFinColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ValMax() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValMaxColumn), dt760_399.ValMaxColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.ValMaxColumn), Value, dt760_399.ValMaxColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValMax(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValMaxColumn), dt760_399.ValMaxColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IstrCol18() As Int16
            Get
                Return GetFieldShort(Me(dt760_399.IstrCol18Column), dt760_399.IstrCol18Column.ColumnName)
            End Get
            Set(Byval Value As Int16)
                ' This is the same substring test as Titolo. Only 0 to 5 are stored; any other
                ' value shows a message box, and the field keeps bridator old value.
                If Not ("0|1|2|3|4|5").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna IstrCol18 della tabella 760_399", value.ToString))
                Else
                    SetField(Me(dt760_399.IstrCol18Column), Value, dt760_399.IstrCol18Column.ColumnName)
                End If
            End Set
        End Property
        Public Property QuotaPart() As Decimal
            Get
                Return GetFieldDec(Me(dt760_399.QuotaPartColumn), dt760_399.QuotaPartColumn.ColumnName, False)
            End Get
            Set(Byval Value As Decimal)
                SetField(Me(dt760_399.QuotaPartColumn), Value, dt760_399.QuotaPartColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuotaPart(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_399.QuotaPartColumn), dt760_399.QuotaPartColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(dt760_399.CodFisColumn), dt760_399.CodFisColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.CodFisColumn), Value, dt760_399.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property CodFisAltri1() As String
            Get
                Return GetFieldString(Me(dt760_399.CodFisAltri1Column), dt760_399.CodFisAltri1Column.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.CodFisAltri1Column), Value, dt760_399.CodFisAltri1Column.ColumnName)
            End Set
        End Property
        Public Property CodFisAltri2() As String
            Get
                Return GetFieldString(Me(dt760_399.CodFisAltri2Column), dt760_399.CodFisAltri2Column.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.CodFisAltri2Column), Value, dt760_399.CodFisAltri2Column.ColumnName)
            End Set
        End Property
        Public Property BarCFAltri() As String
            Get
                Return GetFieldString(Me(dt760_399.BarCFAltriColumn), dt760_399.BarCFAltriColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                SetField(Me(dt760_399.BarCFAltriColumn), Value, dt760_399.BarCFAltriColumn.ColumnName)
            End Set
        End Property
        Public Property ValMed() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValMedColumn), dt760_399.ValMedColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.ValMedColumn), Value, dt760_399.ValMedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValMed(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.ValMedColumn), dt760_399.ValMedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property GGIVAFE() As Int16
            Get
                Return GetFieldShort(Me(dt760_399.GGIVAFEColumn), dt760_399.GGIVAFEColumn.ColumnName)
            End Get
            Set(Byval Value As Int16)
                ' Unlike the list-checked setters, GGIVAFE is written with no range check, so any
                ' Int16, including a negative one, reaches SetField.
                SetField(Me(dt760_399.GGIVAFEColumn), Value, dt760_399.GGIVAFEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Per le attività finanziarie diverse dalle partecipazioni indicare l’IVAFE dovuta
        ''' sul possesso delle quote
        ''' </summary>
        Public Property IVAFE() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVAFEColumn), dt760_399.IVAFEColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.IVAFEColumn), Value, dt760_399.IVAFEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFE(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVAFEColumn), dt760_399.IVAFEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MesiIVIE() As String
            Get
                Return GetFieldString(Me(dt760_399.MesiIVIEColumn), dt760_399.MesiIVIEColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                ' No list check applies here. The column's MaxLength of 2 is the only limit shown
                ' for MesiIVIE.
                SetField(Me(dt760_399.MesiIVIEColumn), Value, dt760_399.MesiIVIEColumn.ColumnName)
            End Set
        End Property
        Public Property IVIE() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVIEColumn), dt760_399.IVIEColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.IVIEColumn), Value, dt760_399.IVIEColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIE(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVIEColumn), dt760_399.IVIEColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CredImp() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.CredImpColumn), dt760_399.CredImpColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.CredImpColumn), Value, dt760_399.CredImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredImp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.CredImpColumn), dt760_399.CredImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVAFEDov() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVAFEDovColumn), dt760_399.IVAFEDovColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.IVAFEDovColumn), Value, dt760_399.IVAFEDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVAFEDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVAFEDovColumn), dt760_399.IVAFEDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVIEDov() As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVIEDovColumn), dt760_399.IVIEDovColumn.ColumnName, False)
            End Get
            Set(Byval Value As Int64)
                SetField(Me(dt760_399.IVIEDovColumn), Value, dt760_399.IVIEDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVIEDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_399.IVIEDovColumn), dt760_399.IVIEDovColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Per i conti presenti nel quadro RW solo per la sezione monitoraggio (es. depositi, titoli non in sede italiana, fondi esteri, ……) bisogna mettere questo campo a 1. Se invece il conto compare anche nel quadro RT serve un 2 per non dichiarare due volte le quote nelle istruzioni della dichiarazione prodotta automaticamente
        ''' </summary>
        Public Property SoloMonitor() As String
            Get
                Return GetFieldString(Me(dt760_399.SoloMonitorColumn), dt760_399.SoloMonitorColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                ' No list check applies. Any string goes to SetField, and the column allows a
                ' single character.
                SetField(Me(dt760_399.SoloMonitorColumn), Value, dt760_399.SoloMonitorColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_399.Sys_NumArcColumn), dt760_399.Sys_NumArcColumn.ColumnName)
            End Get
            Set(Byval Value As String)
                ' Sys_NumArc is part of the primary key. Changing it on a row already in the table
                ' changes the values FindByKey must be given, and a change that duplicates another
                ' row's key is rejected by the constraint.
                SetField(Me(dt760_399.Sys_NumArcColumn), Value, dt760_399.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_399.Sys_IdentityColumn), dt760_399.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Byval Value As Int32)
                ' Assigning Sys_Identity replaces the auto-increment value. The constraint rejects
                ' a value that, together with the other four key columns, matches another row.
                SetField(Me(dt760_399.Sys_IdentityColumn), Value, dt760_399.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_399.Sys_NumDicColumn), dt760_399.Sys_NumDicColumn.ColumnName)
            End Get
            Set(Byval Value As Int32)
                ' Sys_NumDic must be set before the row is added, because the column disallows
                ' nulls and has no default.
                SetField(Me(dt760_399.Sys_NumDicColumn), Value, dt760_399.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

End Class
