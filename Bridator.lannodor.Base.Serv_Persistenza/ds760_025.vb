' Defines a typed ADO.NET DataSet built around one table, "760_025", with nested table and row
' classes that give named, typed access to its 43 columns. A new instance builds the table in code
' through InitClass. The serialization constructor instead reads a stored XML schema, adds an
' empty typed table, merges the schema's columns into it and then calls InitVars. Row properties
' never look columns up by name; they go through column fields cached in the table, so InitClass
' or InitVars must have run before any row is read or written, and both Clone methods re-run
' InitVars for the copy. Four string columns form the table's primary key, used by FindByKey and
' enforced on Add, and four Short setters accept only listed values.
Option Strict Off
Option Explicit On

Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed container for the single table "760_025". The debugger steps over bridator members, and the
''' serialization constructor below rebuilds it from a stored XML schema.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_025
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the typed table, set by InitClass or InitVars and returned by the
    ''' _760_025 property. It is Nothing when the data set was rebuilt from a schema that held no
    ''' table named "760_025", so callers of _760_025 must allow for that case.
    ''' </summary>
    Private dt760_025 As _760_025DataTable


#Region "     Costrutture e inizializzatori    "
    ''' <summary>
    ''' Builds an empty data set with the typed table and all bridator columns already in place.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' InitClass builds the whole layout in code, so a data set made this way never depends on
        ' a stored schema.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path. When a schema is stored, the structure is rebuilt from that XML;
    ''' without one the data set falls back to the same in-code layout as the parameterless
    ''' constructor. Both branches finish before GetSerializationData is called, so the table and
    ''' its bound column fields are already in place when it runs.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The base is started with its parameterless constructor, so it begins with no tables and
        ' the structure comes only from the steps below.
        MyBase.New()
        ' SerializationInfo.GetValue throws when the stream holds no "XmlSchema" entry, so only
        ' payloads that carry that entry reach the branches below.
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If Not (schema Is Nothing) Then
            Dim ds As New DataSet()

            ' ReadXmlSchema loads structure only, with no rows, so ds is an empty template whose
            ' tables and columns are whatever the schema defines.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))

            ' Only a table named exactly "760_025" becomes the typed class. It is added empty
            ' before Merge so that Merge fills this typed instance with the schema's columns
            ' instead of adding a plain DataTable under the same name.
            If Not ds.Tables("760_025") Is Nothing Then
                ' The _760_025DataTable(DataTable) constructor takes only the table name, so at
                ' this point the typed table has no columns and all of its column fields are still
                ' Nothing.
                Me.Tables.Add(New _760_025DataTable(ds.Tables("760_025")))
            End If

            ' Name and constraint flag are taken from the schema here, not the fixed values
            ' InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the schema's columns into the typed table
            ' and adds any other tables of ds as plain DataTables; ds holds no rows, so only
            ' structure is merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow Merge: only now do the columns exist, and binding earlier would
            ' leave every column field Nothing and make every row property fail.
            InitVars()
        Else
            ' No schema was stored, so the same fixed layout as the parameterless constructor is
            ' built.
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table and then bridator columns by name. Call it after any step that replaces the
    ''' table or bridator columns, or the typed fields keep pointing at objects outside this data set.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) gives Nothing when no table has that name, and DirectCast of Nothing is
        ' Nothing, so a missing table leaves the field Nothing rather than failing. A table with
        ' that name that is not a _760_025DataTable makes DirectCast throw InvalidCastException.
        dt760_025 = DirectCast(Me.Tables("760_025"), _760_025DataTable)
        If Not dt760_025 Is Nothing Then
            ' The table re-binds its own column fields by name; this step is skipped when the
            ' table is absent.
            dt760_025.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_025"
        ' With EnforceConstraints True the table's four-column unique key is checked on every Add
        ' and on every change to a key column of an added row.
        Me.EnforceConstraints = True

        ' The parameterless table constructor runs the table's InitClass, so its columns and
        ' fields exist before the table joins the data set.
        dt760_025 = New _760_025DataTable()
        Me.Tables.Add(dt760_025)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the table
    ''' comes back from InitClass or from the stored schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations; no relation is defined anywhere in this data set's code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan over the tables, returning the first whose runtime type is exactly objtype.
    ''' Object.Equals on Type objects matches exact types only, so a base type matches only tables
    ''' whose runtime type is that base itself: GetType(_760_025DataTable) returns the typed table,
    ''' while a type from which it merely derives does not match it.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each dt As System.Data.DataTable In Me.Tables
            If (Object.Equals(dt.GetType, objtype)) Then
                Return dt
            End If
        Next
        ' Nothing when no table has that exact type, including when the Tables collection is
        ' empty.
        Return Nothing
    End Function
#End Region

#Region "     _760_025DataTable attributo     "
    Public ReadOnly Property _760_025() As _760_025DataTable
        Get
            Return dt760_025
        End Get
    End Property
#End Region

#Region "     Clonaggio    "
    ''' <summary>
    ''' InitVars binds the copy's typed field to the table inside the copy, so bridator _760_025 property
    ''' returns the copy's table.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' DataSet.Clone copies structure and constraints but no rows, so the copy starts empty.
        Dim cln As ds760_025 = CType(MyBase.Clone, ds760_025)
        cln.InitVars()
        Return cln
    End Function
#End Region
    ''' <summary>
    ''' Typed table. Bridator column fields are filled either by InitClass (new table) or by InitVars
    ''' (table built from a schema or by Clone); the row accessors rely on them being set.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_025DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields, cached so row properties reach each column by reference instead of by
        ''' name. Each is Nothing until InitClass or InitVars runs, and after InitVars it stays
        ''' Nothing for any name the table lacks.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcKeyIdTer As DataColumn
        Private dcCodCom As DataColumn
        Private dcFlagLoc As DataColumn
        Private dcPartCat As DataColumn
        Private dcIdTer As DataColumn
        Private dcIdImmobile As DataColumn
        Private dcRiporto As DataColumn
        Private dcCalc_A As DataColumn
        Private dcComune As DataColumn
        Private dcComLoc As DataColumn
        Private dcProv As DataColumn
        Private dcSezione As DataColumn
        Private dcFoglio As DataColumn
        Private dcParticella As DataColumn
        Private dcSubAlt As DataColumn
        Private dcNumProt As DataColumn
        Private dcAnnoIMU As DataColumn
        Private dcClasse As DataColumn
        Private dcAnnota As DataColumn
        Private dcTotRedDom As DataColumn
        Private dcTotRImpDom As DataColumn
        Private dcTotRedAgr As DataColumn
        Private dcTotRImpAgr As DataColumn
        Private dcR_AreaFab As DataColumn
        Private dcValAreaFab As DataColumn
        Private dcStampaRed As DataColumn
        Private dcDatVarImm As DataColumn
        Private dcOraVarImm As DataColumn
        Private dcAcquisto As DataColumn
        Private dcVendita As DataColumn
        Private dcEsonero As DataColumn
        Private dcDatVarPoss As DataColumn
        Private dcOraVarPoss As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        Friend Sub New()
            ' The name "760_025" must match the name the data set looks up in InitVars and in its
            ' deserialization constructor; any other name would leave the data set's table field
            ' Nothing.
            MyBase.New("760_025")
            InitClass()
            ' The same five base values are set in both constructors, so a table rebuilt from a
            ' schema carries the same settings as one built in code; a change to one list has to
            ' be made to the other as well.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from table; its columns, constraints and rows are not copied
            ' and InitClass is not run, so the instance is an empty shell until a Merge adds
            ' columns and InitVars binds them, as the data set's deserialization constructor does.
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Re-binds each column field by name through DataColumnCollection, whose string indexer
        ''' returns Nothing for an unknown name. A schema without, say, "Foglio" leaves dcFoglio
        ''' Nothing, which fails at the first use of the Foglio row property. This method rebuilds
        ''' no constraint and adds no column.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcKeyIdTer = MyBase.Columns("KeyIdTer")
            dcCodCom = MyBase.Columns("CodCom")
            dcFlagLoc = MyBase.Columns("FlagLoc")
            dcPartCat = MyBase.Columns("PartCat")
            dcIdTer = MyBase.Columns("IdTer")
            dcIdImmobile = MyBase.Columns("IdImmobile")
            dcRiporto = MyBase.Columns("Riporto")
            dcCalc_A = MyBase.Columns("Calc_A")
            dcComune = MyBase.Columns("Comune")
            dcComLoc = MyBase.Columns("ComLoc")
            dcProv = MyBase.Columns("Prov")
            dcSezione = MyBase.Columns("Sezione")
            dcFoglio = MyBase.Columns("Foglio")
            dcParticella = MyBase.Columns("Particella")
            dcSubAlt = MyBase.Columns("SubAlt")
            dcNumProt = MyBase.Columns("NumProt")
            dcAnnoIMU = MyBase.Columns("AnnoIMU")
            dcClasse = MyBase.Columns("Classe")
            dcAnnota = MyBase.Columns("Annota")
            dcTotRedDom = MyBase.Columns("TotRedDom")
            dcTotRImpDom = MyBase.Columns("TotRImpDom")
            dcTotRedAgr = MyBase.Columns("TotRedAgr")
            dcTotRImpAgr = MyBase.Columns("TotRImpAgr")
            dcR_AreaFab = MyBase.Columns("R_AreaFab")
            dcValAreaFab = MyBase.Columns("ValAreaFab")
            dcStampaRed = MyBase.Columns("StampaRed")
            dcDatVarImm = MyBase.Columns("DatVarImm")
            dcOraVarImm = MyBase.Columns("OraVarImm")
            dcAcquisto = MyBase.Columns("Acquisto")
            dcVendita = MyBase.Columns("Vendita")
            dcEsonero = MyBase.Columns("Esonero")
            dcDatVarPoss = MyBase.Columns("DatVarPoss")
            dcOraVarPoss = MyBase.Columns("OraVarPoss")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds the 43 columns in a fixed order, so their ordinal positions follow it: FLAG is
        ''' column 0 and Sys_NumDic is column 42. The unique key is added last because it refers to
        ''' columns that must already be in the collection.
        ''' </summary>
        Private Sub InitClass()
            ' Each column maps to an XML element and has no expression. For string columns
            ' MaxLength caps the stored length: writing "AB" into FLAG, whose limit is 1, is
            ' rejected by the column with an ArgumentException.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only a marker in ExtendedProperties and does not put the column
            ' into the table's key. The key checked by Add and searched by FindByKey is the
            ' four-column constraint at the end of this method, which includes Sys_NumArc, which
            ' is unmarked, and leaves out marked columns such as KeyIdTer, CodCom and Comune.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcKeyIdTer = New DataColumn("KeyIdTer", GetType(String), Nothing, System.Data.MappingType.Element)
            ' KeyIdTer, at 58 characters, is the longest string column.
            dcKeyIdTer.MaxLength = 58
            dcKeyIdTer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcKeyIdTer)

            dcCodCom = New DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            dcCodCom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodCom)

            dcFlagLoc = New DataColumn("FlagLoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagLoc.MaxLength = 1
            dcFlagLoc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcFlagLoc)

            dcPartCat = New DataColumn("PartCat", GetType(String), Nothing, System.Data.MappingType.Element)
            dcPartCat.MaxLength = 10
            dcPartCat.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcPartCat)

            dcIdTer = New DataColumn("IdTer", GetType(String), Nothing, System.Data.MappingType.Element)
            dcIdTer.MaxLength = 4
            dcIdTer.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcIdTer)

            dcIdImmobile = New DataColumn("IdImmobile", GetType(Long), Nothing, System.Data.MappingType.Element)
            dcIdImmobile.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcIdImmobile)

            ' Riporto, Calc_A, R_AreaFab and StampaRed are Short columns with no column-level
            ' value rule. The allowed values are checked only in the row setters, so writes
            ' through the row indexer or a Merge skip that check.
            dcRiporto = New DataColumn("Riporto", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRiporto)

            dcCalc_A = New DataColumn("Calc_A", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_A)

            dcComune = New DataColumn("Comune", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComune.MaxLength = 35
            dcComune.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcComune)

            dcComLoc = New DataColumn("ComLoc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComLoc.MaxLength = 35
            MyBase.Columns.Add(dcComLoc)

            dcProv = New DataColumn("Prov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcProv.MaxLength = 2
            MyBase.Columns.Add(dcProv)

            dcSezione = New DataColumn("Sezione", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSezione.MaxLength = 3
            MyBase.Columns.Add(dcSezione)

            dcFoglio = New DataColumn("Foglio", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFoglio.MaxLength = 5
            MyBase.Columns.Add(dcFoglio)

            dcParticella = New DataColumn("Particella", GetType(String), Nothing, System.Data.MappingType.Element)
            dcParticella.MaxLength = 7
            MyBase.Columns.Add(dcParticella)

            dcSubAlt = New DataColumn("SubAlt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSubAlt.MaxLength = 4
            MyBase.Columns.Add(dcSubAlt)

            dcNumProt = New DataColumn("NumProt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumProt.MaxLength = 10
            MyBase.Columns.Add(dcNumProt)

            dcAnnoIMU = New DataColumn("AnnoIMU", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnoIMU.MaxLength = 4
            MyBase.Columns.Add(dcAnnoIMU)

            dcClasse = New DataColumn("Classe", GetType(String), Nothing, System.Data.MappingType.Element)
            dcClasse.MaxLength = 4
            MyBase.Columns.Add(dcClasse)

            dcAnnota = New DataColumn("Annota", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnnota.MaxLength = 17
            MyBase.Columns.Add(dcAnnota)

            dcTotRedDom = New DataColumn("TotRedDom", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedDom)

            dcTotRImpDom = New DataColumn("TotRImpDom", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpDom)

            dcTotRedAgr = New DataColumn("TotRedAgr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRedAgr)

            dcTotRImpAgr = New DataColumn("TotRImpAgr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotRImpAgr)

            dcR_AreaFab = New DataColumn("R_AreaFab", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcR_AreaFab)

            ' ValAreaFab is the only Decimal column; the four totals above it are Long.
            dcValAreaFab = New DataColumn("ValAreaFab", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcValAreaFab)

            dcStampaRed = New DataColumn("StampaRed", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcStampaRed)

            dcDatVarImm = New DataColumn("DatVarImm", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarImm.MaxLength = 8
            MyBase.Columns.Add(dcDatVarImm)

            dcOraVarImm = New DataColumn("OraVarImm", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarImm.MaxLength = 6
            MyBase.Columns.Add(dcOraVarImm)

            dcAcquisto = New DataColumn("Acquisto", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAcquisto.MaxLength = 8
            MyBase.Columns.Add(dcAcquisto)

            dcVendita = New DataColumn("Vendita", GetType(String), Nothing, System.Data.MappingType.Element)
            dcVendita.MaxLength = 8
            MyBase.Columns.Add(dcVendita)

            dcEsonero = New DataColumn("Esonero", GetType(String), Nothing, System.Data.MappingType.Element)
            dcEsonero.MaxLength = 1
            MyBase.Columns.Add(dcEsonero)

            dcDatVarPoss = New DataColumn("DatVarPoss", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVarPoss.MaxLength = 8
            MyBase.Columns.Add(dcDatVarPoss)

            dcOraVarPoss = New DataColumn("OraVarPoss", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVarPoss.MaxLength = 6
            MyBase.Columns.Add(dcOraVarPoss)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' The table assigns 1, 2, 3, ... in the order rows are created with NewRow, and a row
            ' that is never added still uses up bridator number. It is not part of the unique key, so
            ' FindByKey cannot look it up.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Once a row holding a larger Sys_Identity is added, for instance by loading, the next
            ' generated value continues past it: after a row with 50 arrives, the next NewRow
            ' yields 51.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and rejects DBNull, so a row from New_760_025Row must have
            ' Sys_NumDic set before Add_760_025Row, or Add throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' isPrimaryKey True makes these four columns the table's PrimaryKey, which also sets
            ' their AllowDBNull to False, so each must hold a value before a row is added. Adding
            ' a second row whose four values match an existing row throws ConstraintException.
            ' Comparison follows the table's CaseSensitive setting, False by default, so "a01" and
            ' "A01" count as the same key value.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_025", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub


        ''' <summary>
        ''' Column accessors return the cached fields as they stand: each returns Nothing until
        ''' InitClass or InitVars has bound it, and none looks the column up by name.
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


        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property


        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property


        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property


        Public ReadOnly Property KeyIdTerColumn() As DataColumn
            Get
                Return dcKeyIdTer
            End Get
        End Property


        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property


        Public ReadOnly Property FlagLocColumn() As DataColumn
            Get
                Return dcFlagLoc
            End Get
        End Property


        Public ReadOnly Property PartCatColumn() As DataColumn
            Get
                Return dcPartCat
            End Get
        End Property


        Public ReadOnly Property IdTerColumn() As DataColumn
            Get
                Return dcIdTer
            End Get
        End Property


        Public ReadOnly Property IdImmobileColumn() As DataColumn
            Get
                Return dcIdImmobile
            End Get
        End Property


        Public ReadOnly Property RiportoColumn() As DataColumn
            Get
                Return dcRiporto
            End Get
        End Property


        Public ReadOnly Property Calc_AColumn() As DataColumn
            Get
                Return dcCalc_A
            End Get
        End Property


        Public ReadOnly Property ComuneColumn() As DataColumn
            Get
                Return dcComune
            End Get
        End Property


        Public ReadOnly Property ComLocColumn() As DataColumn
            Get
                Return dcComLoc
            End Get
        End Property


        Public ReadOnly Property ProvColumn() As DataColumn
            Get
                Return dcProv
            End Get
        End Property


        Public ReadOnly Property SezioneColumn() As DataColumn
            Get
                Return dcSezione
            End Get
        End Property


        Public ReadOnly Property FoglioColumn() As DataColumn
            Get
                Return dcFoglio
            End Get
        End Property


        Public ReadOnly Property ParticellaColumn() As DataColumn
            Get
                Return dcParticella
            End Get
        End Property


        Public ReadOnly Property SubAltColumn() As DataColumn
            Get
                Return dcSubAlt
            End Get
        End Property


        Public ReadOnly Property NumProtColumn() As DataColumn
            Get
                Return dcNumProt
            End Get
        End Property


        Public ReadOnly Property AnnoIMUColumn() As DataColumn
            Get
                Return dcAnnoIMU
            End Get
        End Property


        Public ReadOnly Property ClasseColumn() As DataColumn
            Get
                Return dcClasse
            End Get
        End Property


        Public ReadOnly Property AnnotaColumn() As DataColumn
            Get
                Return dcAnnota
            End Get
        End Property


        Public ReadOnly Property TotRedDomColumn() As DataColumn
            Get
                Return dcTotRedDom
            End Get
        End Property


        Public ReadOnly Property TotRImpDomColumn() As DataColumn
            Get
                Return dcTotRImpDom
            End Get
        End Property


        Public ReadOnly Property TotRedAgrColumn() As DataColumn
            Get
                Return dcTotRedAgr
            End Get
        End Property


        Public ReadOnly Property TotRImpAgrColumn() As DataColumn
            Get
                Return dcTotRImpAgr
            End Get
        End Property


        Public ReadOnly Property R_AreaFabColumn() As DataColumn
            Get
                Return dcR_AreaFab
            End Get
        End Property


        Public ReadOnly Property ValAreaFabColumn() As DataColumn
            Get
                Return dcValAreaFab
            End Get
        End Property


        Public ReadOnly Property StampaRedColumn() As DataColumn
            Get
                Return dcStampaRed
            End Get
        End Property


        Public ReadOnly Property DatVarImmColumn() As DataColumn
            Get
                Return dcDatVarImm
            End Get
        End Property


        Public ReadOnly Property OraVarImmColumn() As DataColumn
            Get
                Return dcOraVarImm
            End Get
        End Property


        Public ReadOnly Property AcquistoColumn() As DataColumn
            Get
                Return dcAcquisto
            End Get
        End Property


        Public ReadOnly Property VenditaColumn() As DataColumn
            Get
                Return dcVendita
            End Get
        End Property


        Public ReadOnly Property EsoneroColumn() As DataColumn
            Get
                Return dcEsonero
            End Get
        End Property


        Public ReadOnly Property DatVarPossColumn() As DataColumn
            Get
                Return dcDatVarPoss
            End Get
        End Property


        Public ReadOnly Property OraVarPossColumn() As DataColumn
            Get
                Return dcOraVarPoss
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


        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges, so it also counts rows
        ''' whose fields can no longer be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a _760_025Row.
        ''' An index outside 0 to Count - 1 throws, and a row marked Deleted is returned too, though
        ''' reading its fields then throws DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_025Row
            Get
                Return CType(MyBase.Rows(index), _760_025Row)
            End Get
        End Property


        ''' <summary>
        ''' Same pattern as the data set's Clone: structure only, then InitVars so the copy's column
        ''' fields point at the copy's columns rather than at this table's.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_025DataTable = CType(MyBase.Clone, _760_025DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The row starts detached. It takes bridator Sys_Identity now, but joins the table only through
        ''' Add_760_025Row.
        ''' </summary>
        Public Function New_760_025Row() As _760_025Row
            Return CType(MyBase.NewRow, _760_025Row)
        End Function

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so later change
        ''' tracking sees no deletion for it.
        ''' </summary>
        Public Sub Remove_760_025Row(ByVal row As _760_025Row)
            Me.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Add applies the table's rules at this point: the four key columns and Sys_NumDic must be
        ''' non-null and the four-column key must be new, otherwise it throws. A row created by
        ''' another table is rejected here with ArgumentException.
        ''' </summary>
        Public Sub Add_760_025Row(ByVal row As _760_025Row)
            MyBase.Rows.Add(row)
        End Sub


        ''' <summary>
        ''' Enumerates the live Rows collection, so adding or removing rows inside a For Each over
        ''' this table throws InvalidOperationException. The non-generic enumerator yields Object,
        ''' so each item needs a cast to _760_025Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is what makes NewRow, Merge and loading create _760_025Row objects; the
        ''' casts in New_760_025Row and Item rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_025Row(builder)
        End Function

        ''' <summary>
        ''' Gives DataTable the element type for the row arrays it builds, such as the results of
        ''' Select, so those arrays can be cast to _760_025Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_025Row)
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set by the four-column constraint, so arguments must
        ''' come in its order: ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. It returns Nothing
        ''' when no row matches and throws MissingPrimaryKeyException on a table that has no primary
        ''' key. With the default CaseSensitive False, FindByKey("a001", ...) also finds a row keyed
        ''' "A001".
        ''' </summary>
        Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _760_025Row
            Return CType(MyBase.Rows().Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_025Row)
        End Function


    End Class

    ''' <summary>
    ''' Typed row. Every property goes through the column fields of bridator table, so that table's
    ''' InitClass or InitVars must have run first.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_025Row
        Inherits DataRowBase
        ''' <summary>
        ''' The owning table, cached once at construction. Because the row holds the table and not
        ''' its columns, a later InitVars on that table is still seen through this field.
        ''' </summary>
        Private dt760_025 As _760_025DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is set by the builder even for a row still detached after New_760_025Row,
            ' so the properties can be used before the row is added.
            dt760_025 = CType(Me.Table, _760_025DataTable)
        End Sub

        ''' <summary>
        ''' Each getter reads the cell through the cached column field and hands the value with the
        ''' column's name to the base helper; if the field is Nothing the row indexer fails before
        ''' the helper runs.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_025.FLAGColumn), dt760_025.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.FLAGColumn), Value, dt760_025.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_025.DatVarColumn), dt760_025.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.DatVarColumn), Value, dt760_025.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_025.OraVarColumn), dt760_025.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.OraVarColumn), Value, dt760_025.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_025.FlagEditColumn), dt760_025.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.FlagEditColumn), Value, dt760_025.FlagEditColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' ChiavePadre, ChiaveCustom and ChiaveMov are three of the four key columns; changing one
        ''' on a row already in the table, outside BeginEdit, is checked against the unique key at
        ''' once and throws ConstraintException on a clash.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_025.ChiavePadreColumn), dt760_025.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ChiavePadreColumn), Value, dt760_025.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_025.ChiaveCustomColumn), dt760_025.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ChiaveCustomColumn), Value, dt760_025.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_025.ChiaveMovColumn), dt760_025.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ChiaveMovColumn), Value, dt760_025.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        Public Property KeyIdTer() As String
            Get
                Return GetFieldString(Me(dt760_025.KeyIdTerColumn), dt760_025.KeyIdTerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.KeyIdTerColumn), Value, dt760_025.KeyIdTerColumn.ColumnName)
            End Set
        End Property


        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_025.CodComColumn), dt760_025.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.CodComColumn), Value, dt760_025.CodComColumn.ColumnName)
            End Set
        End Property


        Public Property FlagLoc() As String
            Get
                Return GetFieldString(Me(dt760_025.FlagLocColumn), dt760_025.FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.FlagLocColumn), Value, dt760_025.FlagLocColumn.ColumnName)
            End Set
        End Property


        Public Property PartCat() As String
            Get
                Return GetFieldString(Me(dt760_025.PartCatColumn), dt760_025.PartCatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.PartCatColumn), Value, dt760_025.PartCatColumn.ColumnName)
            End Set
        End Property


        Public Property IdTer() As String
            Get
                Return GetFieldString(Me(dt760_025.IdTerColumn), dt760_025.IdTerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.IdTerColumn), Value, dt760_025.IdTerColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The parameterless form passes False as the last argument of GetFieldlong; the read-only
        ''' overload below passes the caller's flag instead, and both read the same cell.
        ''' </summary>
        Public Property IdImmobile() As Long
            Get
                Return GetFieldlong(Me(dt760_025.IdImmobileColumn), dt760_025.IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_025.IdImmobileColumn), Value, dt760_025.IdImmobileColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IdImmobile(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_025.IdImmobileColumn), dt760_025.IdImmobileColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Riporto() As Short
            Get
                Return GetFieldShort(Me(dt760_025.RiportoColumn), dt760_025.RiportoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value.ToString is searched as a substring of "0|1|2". A Short's text never
                ' contains "|", so only single digits can match: 0, 1 and 2 pass, while 12 gives
                ' "12", which is not a substring, and -1 gives "-1", also rejected.
                If ("0|1|2".Contains(Value.ToString) = False) Then
                    ' A rejected value raises no exception. A modal message box appears and the
                    ' column keeps bridator previous value, so callers cannot tell from the call that
                    ' nothing was stored.
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Riporto della tabella 760_025", MsgBoxStyle.OkOnly, Nothing)
                Else
                    SetField(Me(dt760_025.RiportoColumn), Value, dt760_025.RiportoColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property Calc_A() As Short
            Get
                Return GetFieldShort(Me(dt760_025.Calc_AColumn), dt760_025.Calc_AColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring check against "0|1": only 0 and 1 are stored; 2 gives "2", which
                ' is not found, so the message box appears and the cell keeps its value.
                If ("0|1".Contains(Value.ToString) = False) Then
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna Calc_A della tabella 760_025", MsgBoxStyle.OkOnly, Nothing)
                Else
                    SetField(Me(dt760_025.Calc_AColumn), Value, dt760_025.Calc_AColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' Comune carries the PK marker but is not in the unique key, so two rows may hold the same
        ''' Comune without any error.
        ''' </summary>
        Public Property Comune() As String
            Get
                Return GetFieldString(Me(dt760_025.ComuneColumn), dt760_025.ComuneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ComuneColumn), Value, dt760_025.ComuneColumn.ColumnName)
            End Set
        End Property


        Public Property ComLoc() As String
            Get
                Return GetFieldString(Me(dt760_025.ComLocColumn), dt760_025.ComLocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ComLocColumn), Value, dt760_025.ComLocColumn.ColumnName)
            End Set
        End Property


        Public Property Prov() As String
            Get
                Return GetFieldString(Me(dt760_025.ProvColumn), dt760_025.ProvColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ProvColumn), Value, dt760_025.ProvColumn.ColumnName)
            End Set
        End Property


        Public Property Sezione() As String
            Get
                Return GetFieldString(Me(dt760_025.SezioneColumn), dt760_025.SezioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.SezioneColumn), Value, dt760_025.SezioneColumn.ColumnName)
            End Set
        End Property


        Public Property Foglio() As String
            Get
                Return GetFieldString(Me(dt760_025.FoglioColumn), dt760_025.FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.FoglioColumn), Value, dt760_025.FoglioColumn.ColumnName)
            End Set
        End Property


        Public Property Particella() As String
            Get
                Return GetFieldString(Me(dt760_025.ParticellaColumn), dt760_025.ParticellaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ParticellaColumn), Value, dt760_025.ParticellaColumn.ColumnName)
            End Set
        End Property


        Public Property SubAlt() As String
            Get
                Return GetFieldString(Me(dt760_025.SubAltColumn), dt760_025.SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.SubAltColumn), Value, dt760_025.SubAltColumn.ColumnName)
            End Set
        End Property


        Public Property NumProt() As String
            Get
                Return GetFieldString(Me(dt760_025.NumProtColumn), dt760_025.NumProtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.NumProtColumn), Value, dt760_025.NumProtColumn.ColumnName)
            End Set
        End Property


        Public Property AnnoIMU() As String
            Get
                Return GetFieldString(Me(dt760_025.AnnoIMUColumn), dt760_025.AnnoIMUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.AnnoIMUColumn), Value, dt760_025.AnnoIMUColumn.ColumnName)
            End Set
        End Property


        Public Property Classe() As String
            Get
                Return GetFieldString(Me(dt760_025.ClasseColumn), dt760_025.ClasseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.ClasseColumn), Value, dt760_025.ClasseColumn.ColumnName)
            End Set
        End Property


        Public Property Annota() As String
            Get
                Return GetFieldString(Me(dt760_025.AnnotaColumn), dt760_025.AnnotaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.AnnotaColumn), Value, dt760_025.AnnotaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The four Long totals follow the IdImmobile pattern: the settable form reads with False
        ''' and the read-only overload forwards the caller's flag.
        ''' </summary>
        Public Property TotRedDom() As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRedDomColumn), dt760_025.TotRedDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_025.TotRedDomColumn), Value, dt760_025.TotRedDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRedDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRedDomColumn), dt760_025.TotRedDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpDom() As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRImpDomColumn), dt760_025.TotRImpDomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_025.TotRImpDomColumn), Value, dt760_025.TotRImpDomColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRImpDom(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRImpDomColumn), dt760_025.TotRImpDomColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRedAgr() As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRedAgrColumn), dt760_025.TotRedAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_025.TotRedAgrColumn), Value, dt760_025.TotRedAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRedAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRedAgrColumn), dt760_025.TotRedAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotRImpAgr() As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRImpAgrColumn), dt760_025.TotRImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_025.TotRImpAgrColumn), Value, dt760_025.TotRImpAgrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotRImpAgr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_025.TotRImpAgrColumn), dt760_025.TotRImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property R_AreaFab() As Short
            Get
                Return GetFieldShort(Me(dt760_025.R_AreaFabColumn), dt760_025.R_AreaFabColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same "0|1" check as Calc_A; StampaRed below uses it as well.
                If ("0|1".Contains(Value.ToString) = False) Then
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna R_AreaFab della tabella 760_025", MsgBoxStyle.OkOnly, Nothing)
                Else
                    SetField(Me(dt760_025.R_AreaFabColumn), Value, dt760_025.R_AreaFabColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' GetFieldDec gets the same trailing flag as the Long getters: False here, the caller's
        ''' value in the overload below.
        ''' </summary>
        Public Property ValAreaFab() As Decimal
            Get
                Return GetFieldDec(Me(dt760_025.ValAreaFabColumn), dt760_025.ValAreaFabColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_025.ValAreaFabColumn), Value, dt760_025.ValAreaFabColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ValAreaFab(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_025.ValAreaFabColumn), dt760_025.ValAreaFabColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property StampaRed() As Short
            Get
                Return GetFieldShort(Me(dt760_025.StampaRedColumn), dt760_025.StampaRedColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If ("0|1".Contains(Value.ToString) = False) Then
                    MsgBox("Il valore " & Value.ToString & " non e' un valore ammesso nel combo associato alla colonna StampaRed della tabella 760_025", MsgBoxStyle.OkOnly, Nothing)
                Else
                    SetField(Me(dt760_025.StampaRedColumn), Value, dt760_025.StampaRedColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property DatVarImm() As String
            Get
                Return GetFieldString(Me(dt760_025.DatVarImmColumn), dt760_025.DatVarImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.DatVarImmColumn), Value, dt760_025.DatVarImmColumn.ColumnName)
            End Set
        End Property


        Public Property OraVarImm() As String
            Get
                Return GetFieldString(Me(dt760_025.OraVarImmColumn), dt760_025.OraVarImmColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.OraVarImmColumn), Value, dt760_025.OraVarImmColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Acquisto, Vendita and the date and time pairs are plain strings; only their column
        ''' MaxLength limits them and nothing here checks their format.
        ''' </summary>
        Public Property Acquisto() As String
            Get
                Return GetFieldString(Me(dt760_025.AcquistoColumn), dt760_025.AcquistoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.AcquistoColumn), Value, dt760_025.AcquistoColumn.ColumnName)
            End Set
        End Property


        Public Property Vendita() As String
            Get
                Return GetFieldString(Me(dt760_025.VenditaColumn), dt760_025.VenditaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.VenditaColumn), Value, dt760_025.VenditaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Esonero is a one-character string; unlike the Short flag columns, no list of allowed
        ''' values is checked.
        ''' </summary>
        Public Property Esonero() As String
            Get
                Return GetFieldString(Me(dt760_025.EsoneroColumn), dt760_025.EsoneroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.EsoneroColumn), Value, dt760_025.EsoneroColumn.ColumnName)
            End Set
        End Property


        Public Property DatVarPoss() As String
            Get
                Return GetFieldString(Me(dt760_025.DatVarPossColumn), dt760_025.DatVarPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.DatVarPossColumn), Value, dt760_025.DatVarPossColumn.ColumnName)
            End Set
        End Property


        Public Property OraVarPoss() As String
            Get
                Return GetFieldString(Me(dt760_025.OraVarPossColumn), dt760_025.OraVarPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.OraVarPossColumn), Value, dt760_025.OraVarPossColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sys_NumArc is the fourth key column. It has no PK marker, yet a clash on the four key
        ''' values throws just the same, and it must be non-null before the row is added.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_025.Sys_NumArcColumn), dt760_025.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_025.Sys_NumArcColumn), Value, dt760_025.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The setter can overwrite the number the column generated. Sys_Identity is not in the
        ''' key, so two rows may end up with the same value without any error.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_025.Sys_IdentityColumn), dt760_025.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_025.Sys_IdentityColumn), Value, dt760_025.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The column rejects DBNull, so this must be set on every new row before Add_760_025Row.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_025.Sys_NumDicColumn), dt760_025.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_025.Sys_NumDicColumn), Value, dt760_025.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
