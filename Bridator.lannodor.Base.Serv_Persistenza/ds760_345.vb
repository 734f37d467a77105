' Defines a typed ADO.NET dataset with one table, 760_345, built from three nested pieces: the
' dataset, a typed table that creates and caches its columns, and a typed row whose properties
' read and write those columns through helpers inherited from the base row. A dataset built with
' the parameterless constructor runs InitClass, and the table's own InitClass creates every column
' and a five-column primary key. A dataset rebuilt from serialized data instead takes its columns
' from the stored XML schema, then calls InitVars to bind the cached column fields by name. Row
' properties dereference those cached fields on every access, so any path that replaces tables or
' columns, such as Clone or deserialization, must end with InitVars. Several Int16 setters check
' the value against a fixed list and, on a miss, show a message box and leave the field as it was.
Imports Bridator.Framework.Base
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's members instead of into them.
''' Serializable goes with the protected constructor taking SerializationInfo and StreamingContext,
''' which DataSet deserialization calls.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), Serializable()> _
Public Class ds760_345
    Inherits Serv_DefBase.DataSetBase


#Region "Costruttori"


    ''' <summary>
    ''' Normal construction path: the base dataset is initialised first, then InitClass creates the
    ''' single typed table and stores it in the field that the _760_345 property returns.
    ''' </summary>
    Sub New()
        MyBase.New()
        InitClass()
    End Sub
#End Region

#Region "Dichiarazione Tabelle"


    ''' <summary>
    ''' Cached reference to the typed table. Only InitClass and InitVars assign it, and every typed
    ''' access to the table goes through it rather than through a lookup in Tables.
    ''' </summary>
    Private dt760_345 As _760_345DataTable

    ''' <summary>
    ''' Deserialization constructor. It has no explicit MyBase.New call, so Visual Basic calls the
    ''' base parameterless constructor before the first line runs. Whether a schema string was
    ''' stored decides which of two setups builds the table. The row data is read only after the
    ''' table exists.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue returns Nothing when the stored entry holds a null string, and that routes
        ' construction to the InitClass branch. A missing "XmlSchema" entry makes GetValue throw a
        ' SerializationException instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema is loaded into a throwaway DataSet so its table definitions, dataset name
            ' and constraint setting can be copied onto this instance, which has no tables yet.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is built with the constructor that takes only a DataTable, so it
            ' starts with the right name but no columns. The Merge below supplies the columns.
            ' When the schema has no table of that name, no typed table is added here.
            If Not (ds.Tables("760_345") Is Nothing) Then Me.Tables.Add(New _760_345DataTable(ds.Tables("760_345")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the schema objects this
            ' dataset lacks are added to it. For example, the column-less typed table gains every
            ' column of the stored 760_345 definition, keeping its typed class.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The typed table was built through the DataTable constructor, which skips InitClass,
            ' so bridator cached column fields are still Nothing. InitVars binds them by name.
            InitVars()
        Else
            ' No schema was stored, so the table and its columns are built exactly as in the
            ' parameterless constructor.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized rows into the tables. It runs last
        ' because the tables and their columns must already exist to receive the values.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Tables and Relations are rebuilt in code by the constructors, so both collections are
    ''' reported as not needing serialization of their own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region


    ''' <summary>
    ''' Scans Tables in order and compares exact runtime types, so a table whose type merely derives
    ''' from objtype does not match. It returns the first match, or Nothing when no table matches or
    ''' the dataset holds no tables. For example, passing GetType(_760_345DataTable) returns the
    ''' table made by InitClass. If the matching table is not a DataTableBase, the cast throws
    ''' InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so the result is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_345() As _760_345DataTable
        Get
            Return Me.dt760_345
        End Get
    End Property

#Region "Inizializzazioni"


    ''' <summary>
    ''' Rebinds the dataset's field from Tables by name, then has the table rebind its own column
    ''' fields. CType of a missing table gives Nothing, and the Nothing check then skips the table
    ''' step. A table of that name that is not the typed class makes the cast throw.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_345 = CType(Me.Tables("760_345"), _760_345DataTable)
        If Not (Me.dt760_345 Is Nothing) Then Me.dt760_345.InitVars()
    End Sub
#End Region

#Region "Funzioni Generiche su ds760_345"

    ''' <summary>
    ''' Builds the schema from scratch for a new dataset. With EnforceConstraints True, the table's
    ''' unique key and non-null columns are checked as each row is added or changed.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_345"

        Me.EnforceConstraints = True

        ' Uses the parameterless table constructor, which creates all columns and the primary key.
        ' The DataTable-taking constructor would leave the table empty.
        dt760_345 = New _760_345DataTable
        Me.Tables.Add(dt760_345)

    End Sub

    ''' <summary>
    ''' Typed table. It owns the column definitions, keeps one cached DataColumn field per column
    ''' for the row properties, and makes DataTable create _760_345Row objects through
    ''' NewRowFromBuilder. Implementing IEnumerable lets callers loop over it with For Each and get
    ''' its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_345DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements IEnumerable

#Region "Dichiarazione Variabili e Dimensioni"

        ''' <summary>
        ''' One cached column per field. InitClass sets them when it creates the columns, and
        ''' InitVars sets them when the columns came from elsewhere. The Column properties and every
        ''' row property read these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodAiuto As DataColumn
        Private dcCodRegBase As DataColumn
        Private dcQuadro As DataColumn
        Private dcTipoNorma As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn
        Private dcEstensione As DataColumn
        Private dcComma_Num As DataColumn
        Private dcComma_Est As DataColumn
        Private dcComma_Let As DataColumn
        Private dcCodCar As DataColumn
        Private dcCodAtt As DataColumn
        Private dcSettore As DataColumn
        Private dcTipoSIEG As DataColumn
        Private dcImporto As DataColumn
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodRegProg As DataColumn
        Private dcCodCom As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcTotImpSpetUlt As DataColumn
        Private dcNumRighiProg As DataColumn
        Private dcNumRighi1Ult As DataColumn
        Private dcTipoAiuto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn




#End Region

#Region "Costruttori"


        ''' <summary>
        ''' Normal construction: the base receives the table name, InitClass adds the columns and
        ''' key, then the persistence settings inherited from DataTableBase are assigned. The
        ''' DataTable-taking constructor repeats the same five settings, so a table built either way
        ''' carries identical values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_345")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used by the dataset's deserialization path. Only the name is taken from the given table;
        ''' its columns, constraints and rows are not copied. The caller must supply the columns, as
        ''' the Merge in the dataset constructor does, and then call InitVars before any row
        ''' property is used.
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

#Region "Inizializzazioni"

        ''' <summary>
        ''' Each name must match a column created in InitClass. A name missing from Columns leaves
        ''' bridator field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcCodAiuto = Me.Columns("CodAiuto")
            Me.dcCodRegBase = Me.Columns("CodRegBase")
            Me.dcQuadro = Me.Columns("Quadro")
            Me.dcTipoNorma = Me.Columns("TipoNorma")
            Me.dcAnno = Me.Columns("Anno")
            Me.dcNumero = Me.Columns("Numero")
            Me.dcArticolo = Me.Columns("Articolo")
            Me.dcEstensione = Me.Columns("Estensione")
            Me.dcComma_Num = Me.Columns("Comma_Num")
            Me.dcComma_Est = Me.Columns("Comma_Est")
            Me.dcComma_Let = Me.Columns("Comma_Let")
            Me.dcCodCar = Me.Columns("CodCar")
            Me.dcCodAtt = Me.Columns("CodAtt")
            Me.dcSettore = Me.Columns("Settore")
            Me.dcTipoSIEG = Me.Columns("TipoSIEG")
            Me.dcImporto = Me.Columns("Importo")
            Me.dcDataIni = Me.Columns("DataIni")
            Me.dcDataFin = Me.Columns("DataFin")
            Me.dcCodRegProg = Me.Columns("CodRegProg")
            Me.dcCodCom = Me.Columns("CodCom")
            Me.dcTipologiaCosti = Me.Columns("TipologiaCosti")
            Me.dcCostiAgev = Me.Columns("CostiAgev")
            Me.dcIntAiuto = Me.Columns("IntAiuto")
            Me.dcImpAiutoSpet = Me.Columns("ImpAiutoSpet")
            Me.dcTotImpSpetUlt = Me.Columns("TotImpSpetUlt")
            Me.dcNumRighiProg = Me.Columns("NumRighiProg")
            Me.dcNumRighi1Ult = Me.Columns("NumRighi1Ult")
            Me.dcTipoAiuto = Me.Columns("TipoAiuto")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            ' Sys_Identity is bound here like any other column. Its auto-increment and non-null
            ' settings come from whatever created the column, InitClass or the stored schema, not
            ' from this method.
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub
#End Region

#Region "Funzioni Generiche su _760_345"


        ''' <summary>
        ''' Creates the columns in a fixed order and adds each at once, so column ordinals follow
        ''' this sequence, and every column maps to an XML element. DataTable enforces MaxLength on
        ''' string columns by throwing ArgumentException for a longer value. For example, storing
        ''' two characters in FLAG, whose limit is 1, fails. The Int16, Int32, Int64 and Decimal
        ''' columns have no length limit.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is only metadata stored on the column, and DataTable itself
            ' does not read it. The primary key used by Find and the uniqueness check is set by
            ' the UniqueConstraint at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            Me.dcCodAiuto = New DataColumn("CodAiuto", GetType(System.String), Nothing, MappingType.Element)
            Me.dcCodAiuto.MaxLength = 6
            Me.Columns.Add(dcCodAiuto)
            Me.dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, MappingType.Element)
            Me.dcCodRegBase.MaxLength = 2
            Me.Columns.Add(dcCodRegBase)
            ' Quadro is the first of eight Int16 columns whose row setters restrict the value to a
            ' fixed list: Quadro, TipoNorma, Estensione, Comma_Est, Settore, TipoSIEG,
            ' TipologiaCosti and TipoAiuto. The column itself accepts any Int16, so writes through
            ' the column object bypass those lists.
            Me.dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcQuadro)
            Me.dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcTipoNorma)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(dcAnno)
            Me.dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, MappingType.Element)
            Me.dcNumero.MaxLength = 5
            Me.Columns.Add(dcNumero)
            Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, MappingType.Element)
            Me.dcArticolo.MaxLength = 5
            Me.Columns.Add(dcArticolo)
            Me.dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcEstensione)
            Me.dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComma_Num.MaxLength = 5
            Me.Columns.Add(dcComma_Num)
            Me.dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcComma_Est)
            Me.dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, MappingType.Element)
            Me.dcComma_Let.MaxLength = 5
            Me.Columns.Add(dcComma_Let)
            Me.dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, MappingType.Element)
            Me.dcCodCar.MaxLength = 20
            Me.Columns.Add(dcCodCar)
            Me.dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, MappingType.Element)
            Me.dcCodAtt.MaxLength = 6
            Me.Columns.Add(dcCodAtt)
            Me.dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcSettore)
            Me.dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcTipoSIEG)
            ' Importo, CostiAgev, ImpAiutoSpet and TotImpSpetUlt are Int64 and IntAiuto is
            ' Decimal. Each of these row properties also has a read-only overload taking a Boolean
            ' that is passed to the read helper.
            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcImporto)
            Me.dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDataIni.MaxLength = 8
            Me.Columns.Add(dcDataIni)
            Me.dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, MappingType.Element)
            Me.dcDataFin.MaxLength = 8
            Me.Columns.Add(dcDataFin)
            Me.dcCodRegProg = New DataColumn("CodRegProg", GetType(System.String), Nothing, MappingType.Element)
            Me.dcCodRegProg.MaxLength = 2
            Me.Columns.Add(dcCodRegProg)
            Me.dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)
            Me.dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcTipologiaCosti)
            Me.dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcCostiAgev)
            Me.dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.Columns.Add(dcIntAiuto)
            Me.dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcImpAiutoSpet)
            Me.dcTotImpSpetUlt = New DataColumn("TotImpSpetUlt", GetType(System.Int64), Nothing, MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt)
            Me.dcNumRighiProg = New DataColumn("NumRighiProg", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumRighiProg)
            Me.dcNumRighi1Ult = New DataColumn("NumRighi1Ult", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcNumRighi1Ult)
            Me.dcTipoAiuto = New DataColumn("TipoAiuto", GetType(System.Int16), Nothing, MappingType.Element)
            Me.Columns.Add(dcTipoAiuto)
            ' Sys_NumArc carries a length limit of 3 but no PK marker, yet it is the fifth column
            ' of the unique key created below.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1: the first row created from this table gets 1,
            ' the next 2, and so on. Because the counter fills it for rows made by NewRow, the
            ' non-null rule does not require callers to set it.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' Sys_NumDic disallows nulls and has no default value. A row must have it set before
            ' Add_760_345Row, or the add throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which also sets
            ' AllowDBNull False on all five columns. Uniqueness is judged on the five values
            ' together. For example, two rows sharing the four Chiave values but with different
            ' Sys_NumArc are both allowed, while a full match throws ConstraintException when
            ' added with constraints enforced.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_345", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' The Column properties return the cached fields. They yield Nothing until InitClass or
        ''' InitVars has run, and every row property goes through them for each read and write.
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
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return Me.dcCodAiuto
            End Get
        End Property
        Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return Me.dcCodRegBase
            End Get
        End Property
        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return Me.dcQuadro
            End Get
        End Property
        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return Me.dcTipoNorma
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return Me.dcNumero
            End Get
        End Property
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property
        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return Me.dcEstensione
            End Get
        End Property
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return Me.dcComma_Num
            End Get
        End Property
        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return Me.dcComma_Est
            End Get
        End Property
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return Me.dcComma_Let
            End Get
        End Property
        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return Me.dcCodCar
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return Me.dcCodAtt
            End Get
        End Property
        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return Me.dcSettore
            End Get
        End Property
        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return Me.dcTipoSIEG
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return Me.dcDataIni
            End Get
        End Property
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return Me.dcDataFin
            End Get
        End Property
        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return Me.dcCodRegProg
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property
        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return Me.dcTipologiaCosti
            End Get
        End Property
        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return Me.dcCostiAgev
            End Get
        End Property
        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return Me.dcIntAiuto
            End Get
        End Property
        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return Me.dcImpAiutoSpet
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return Me.dcTotImpSpetUlt
            End Get
        End Property
        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return Me.dcNumRighiProg
            End Get
        End Property
        Public ReadOnly Property NumRighi1UltColumn() As DataColumn
            Get
                Return Me.dcNumRighi1Ult
            End Get
        End Property
        Public ReadOnly Property TipoAiutoColumn() As DataColumn
            Get
                Return Me.dcTipoAiuto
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
        ''' Shortcut for Rows.Count. It counts rows in every state, including rows marked deleted
        ''' but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Int32
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Default property, so table(i) gives a typed row. The index is zero-based over Rows, and
        ''' a value outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Int32) As _760_345Row
            Get
                Return CType(Me.Rows(index), _760_345Row)
            End Get
        End Property
        ''' <summary>
        ''' Rebinds the column fields after the base clone, so the copy's Column properties and rows
        ''' use the copy's own columns rather than this table's. The cast requires the base Clone to
        ''' return an instance of this class.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_345DataTable = CType(MyBase.Clone(), _760_345DataTable)
            dt.InitVars()
            Return dt
        End Function
        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder below, which is why the cast holds. The
        ''' row is detached with its next Sys_Identity value, and it is not part of Rows until
        ''' Add_760_345Row is called.
        ''' </summary>
        Public Function New_760_345Row() As _760_345Row
            Return CType(Me.NewRow(), _760_345Row)
        End Function
        ''' <summary>
        ''' Rows.Remove takes the row out entirely, unlike DataRow.Delete, which only marks it as
        ''' deleted. A removed row therefore does not show up as a deletion in GetChanges or in a
        ''' data adapter update.
        ''' </summary>
        Public Sub Remove_760_345Row(ByVal row As _760_345Row)
            Me.Rows.Remove(row)
        End Sub
        ''' <summary>
        ''' Adding runs the table's checks. With constraints enforced, a duplicate of the five key
        ''' values throws ConstraintException. A null in a key column or in Sys_NumDic throws
        ''' NoNullAllowedException, and the row is not added.
        ''' </summary>
        Public Sub Add_760_345Row(ByVal row As _760_345Row)
            Me.Rows.Add(row)
        End Sub
        ''' <summary>
        ''' Enumerates Rows directly, so each item arrives typed as Object and must be cast to
        ''' _760_345Row to reach the typed properties.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        ''' <summary>
        ''' DataTable calls this whenever it creates a row for this table. Returning the typed row
        ''' here is what lets Item, New_760_345Row and FindByKey cast rows to _760_345Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_345Row(builder)
        End Function
        ''' <summary>
        ''' Reports the typed row class to DataTable, which uses it when it builds arrays of rows,
        ''' for example the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_345Row)
        End Function
        ''' <summary>
        ''' Looks up a row by the primary key set in InitClass. The values must follow the key's
        ''' column order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc.
        ''' Swapping two arguments searches for a different key. Returns Nothing when no row
        ''' matches. Rows.Find throws MissingPrimaryKeyException if the table has no primary key, as
        ''' with columns taken from a schema that lacked one.
        ''' </summary>
        Public Function FindByKey(
                                        ByVal ChiavePadreDic As String,
                                        ByVal ChiavePadreCustom As String,
                                        ByVal ChiaveCustom As String,
                                        ByVal ChiaveMov As String,
                                        ByVal Sys_NumArc As String
                                       ) As _760_345Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic,
                                                        ChiavePadreCustom,
                                                        ChiaveCustom,
                                                        ChiaveMov,
                                                        Sys_NumArc
                                                        }), _760_345Row)
        End Function

#End Region

    End Class


    ''' <summary>
    ''' Typed row. Every property reads and writes through the column fields of bridator owning table, so
    ''' that table's columns must be bound.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_345Row
        Inherits Serv_DefBase.DataRowBase

#Region "Dichiarazione Variabili"

        ''' <summary>
        ''' Owning table, cast once in the constructor. Every property dereferences it to reach the
        ''' cached column it reads or writes.
        ''' </summary>
        Private dt760_345 As _760_345DataTable

#End Region

#Region "Costruttori"

        ''' <summary>
        ''' Called from NewRowFromBuilder, so Me.Table is already the typed table when the cast
        ''' runs.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_345 = CType(Me.Table, _760_345DataTable)
        End Sub
#End Region

#Region "Funzioni Generazione Codice - Su Tabella 760_345"


        ''' <summary>
        ''' Pattern shared by all properties: Me.Item(column) fetches the stored value, which is
        ''' DBNull for an unset field, and the inherited GetField helper converts it with the column
        ''' name. Each setter passes the current value, the new value and the column name to
        ''' SetField. A column field left Nothing makes these lookups fail.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.FLAGColumn), Me.dt760_345.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.FLAGColumn), Value, Me.dt760_345.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.DatVarColumn), Me.dt760_345.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.DatVarColumn), Value, Me.dt760_345.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.OraVarColumn), Me.dt760_345.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.OraVarColumn), Value, Me.dt760_345.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.FlagEditColumn), Me.dt760_345.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.FlagEditColumn), Value, Me.dt760_345.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc hold the
        ''' primary key. Any value stored through these setters must keep the row's key unique
        ''' within the table while constraints are enforced.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.ChiavePadreDicColumn), Me.dt760_345.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.ChiavePadreDicColumn), Value, Me.dt760_345.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.ChiavePadreCustomColumn), Me.dt760_345.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.ChiavePadreCustomColumn), Value, Me.dt760_345.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.ChiaveCustomColumn), Me.dt760_345.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.ChiaveCustomColumn), Value, Me.dt760_345.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.ChiaveMovColumn), Me.dt760_345.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.ChiaveMovColumn), Value, Me.dt760_345.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property CodAiuto() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.CodAiutoColumn), Me.dt760_345.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.CodAiutoColumn), Value, Me.dt760_345.CodAiutoColumn.ColumnName)
            End Set
        End Property
        Public Property CodRegBase() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.CodRegBaseColumn), Me.dt760_345.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.CodRegBaseColumn), Value, Me.dt760_345.CodRegBaseColumn.ColumnName)
            End Set
        End Property
        Public Property Quadro() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.QuadroColumn), Me.dt760_345.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The allowed values are tested as a substring of the pipe-joined list, so a value
                ' passes if bridator digits occur anywhere in the text. With this list that means
                ' exactly 0 to 3. A new multi-digit entry would also admit bridator digit fragments.
                ' For example, adding 25 to a list without 5 would also accept 5.
                If Not ("0|1|2|3".Contains(Value.ToString())) Then
                    ' On rejection the setter shows a modal message box and returns without
                    ' writing or throwing. The caller sees no error and the field keeps its
                    ' previous value, and the call blocks until the box is closed.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.QuadroColumn), Value, Me.dt760_345.QuadroColumn.ColumnName)
            End Set
        End Property
        Public Property TipoNorma() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.TipoNormaColumn), Me.dt760_345.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Same substring test. Every entry in "0|1|2|3|4|5" is one digit, and ToString of
                ' an Int16 never adds leading zeros, so exactly 0 to 5 pass. For example, 12 and
                ' -1 are both rejected.
                If Not ("0|1|2|3|4|5".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.TipoNormaColumn), Value, Me.dt760_345.TipoNormaColumn.ColumnName)
            End Set
        End Property
        Public Property Anno() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.AnnoColumn), Me.dt760_345.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.AnnoColumn), Value, Me.dt760_345.AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property Numero() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.NumeroColumn), Me.dt760_345.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.NumeroColumn), Value, Me.dt760_345.NumeroColumn.ColumnName)
            End Set
        End Property
        Public Property Articolo() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.ArticoloColumn), Me.dt760_345.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.ArticoloColumn), Value, Me.dt760_345.ArticoloColumn.ColumnName)
            End Set
        End Property
        Public Property Estensione() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.EstensioneColumn), Me.dt760_345.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Every integer from 0 to 31 is written out, and no other value's digits appear
                ' together in the list, so exactly 0 to 31 pass. For example, 32 fails, and 131
                ' fails because 13 and 1 are separated by a pipe.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.EstensioneColumn), Value, Me.dt760_345.EstensioneColumn.ColumnName)
            End Set
        End Property
        Public Property Comma_Num() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.Comma_NumColumn), Me.dt760_345.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.Comma_NumColumn), Value, Me.dt760_345.Comma_NumColumn.ColumnName)
            End Set
        End Property
        Public Property Comma_Est() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.Comma_EstColumn), Me.dt760_345.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Uses the same list as Estensione, so exactly 0 to 31 are accepted.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.Comma_EstColumn), Value, Me.dt760_345.Comma_EstColumn.ColumnName)
            End Set
        End Property
        Public Property Comma_Let() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.Comma_LetColumn), Me.dt760_345.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.Comma_LetColumn), Value, Me.dt760_345.Comma_LetColumn.ColumnName)
            End Set
        End Property
        Public Property CodCar() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.CodCarColumn), Me.dt760_345.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.CodCarColumn), Value, Me.dt760_345.CodCarColumn.ColumnName)
            End Set
        End Property
        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.CodAttColumn), Me.dt760_345.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.CodAttColumn), Value, Me.dt760_345.CodAttColumn.ColumnName)
            End Set
        End Property
        Public Property Settore() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.SettoreColumn), Me.dt760_345.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Single-digit list, so exactly 0 to 5 pass, as for TipoNorma.
                If Not ("0|1|2|3|4|5".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.SettoreColumn), Value, Me.dt760_345.SettoreColumn.ColumnName)
            End Set
        End Property
        Public Property TipoSIEG() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.TipoSIEGColumn), Me.dt760_345.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Accepts exactly 0 to 13. For example, 14 fails, and 113 fails because its digits
                ' never appear together in the list.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.TipoSIEGColumn), Value, Me.dt760_345.TipoSIEGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter reads with the Boolean flag False. The overload below passes
        ''' the caller's flag to the same helper and column.
        ''' </summary>
        Public Property Importo() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.ImportoColumn), Me.dt760_345.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dt760_345.ImportoColumn), Value, Me.dt760_345.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload by parameter with no setter, so all writes to Importo go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.ImportoColumn), Me.dt760_345.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DataIni() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.DataIniColumn), Me.dt760_345.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.DataIniColumn), Value, Me.dt760_345.DataIniColumn.ColumnName)
            End Set
        End Property
        Public Property DataFin() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.DataFinColumn), Me.dt760_345.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.DataFinColumn), Value, Me.dt760_345.DataFinColumn.ColumnName)
            End Set
        End Property
        Public Property CodRegProg() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.CodRegProgColumn), Me.dt760_345.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.CodRegProgColumn), Value, Me.dt760_345.CodRegProgColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.CodComColumn), Me.dt760_345.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.CodComColumn), Value, Me.dt760_345.CodComColumn.ColumnName)
            End Set
        End Property
        Public Property TipologiaCosti() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.TipologiaCostiColumn), Me.dt760_345.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Accepts 0 to 20 and 31. Values 21 to 30 are rejected. 31 is allowed only because
                ' it is written in the list, and bridator fragments 3 and 1 are already valid.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.TipologiaCostiColumn), Value, Me.dt760_345.TipologiaCostiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same split as Importo: the plain getter passes False, and the overload forwards the
        ''' caller's flag for the same column.
        ''' </summary>
        Public Property CostiAgev() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.CostiAgevColumn), Me.dt760_345.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dt760_345.CostiAgevColumn), Value, Me.dt760_345.CostiAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.CostiAgevColumn), Me.dt760_345.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal column read through GetFieldDec, with the same False-versus-flag split as the
        ''' Int64 amounts.
        ''' </summary>
        Public Property IntAiuto() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_345.IntAiutoColumn), Me.dt760_345.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me.Item(Me.dt760_345.IntAiutoColumn), Value, Me.dt760_345.IntAiutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dt760_345.IntAiutoColumn), Me.dt760_345.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount with the same getter pair as Importo and no allowed-value check on write.
        ''' </summary>
        Public Property ImpAiutoSpet() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.ImpAiutoSpetColumn), Me.dt760_345.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dt760_345.ImpAiutoSpetColumn), Value, Me.dt760_345.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.ImpAiutoSpetColumn), Me.dt760_345.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Int64 amount, again a plain getter plus a read-only flag overload and no allowed-value
        ''' check.
        ''' </summary>
        Public Property TotImpSpetUlt() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.TotImpSpetUltColumn), Me.dt760_345.TotImpSpetUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me.Item(Me.dt760_345.TotImpSpetUltColumn), Value, Me.dt760_345.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt760_345.TotImpSpetUltColumn), Me.dt760_345.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NumRighiProg and NumRighi1Ult have no allowed-value check, so any Int16 is passed to
        ''' SetField.
        ''' </summary>
        Public Property NumRighiProg() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.NumRighiProgColumn), Me.dt760_345.NumRighiProgColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me.Item(Me.dt760_345.NumRighiProgColumn), Value, Me.dt760_345.NumRighiProgColumn.ColumnName)
            End Set
        End Property
        Public Property NumRighi1Ult() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.NumRighi1UltColumn), Me.dt760_345.NumRighi1UltColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me.Item(Me.dt760_345.NumRighi1UltColumn), Value, Me.dt760_345.NumRighi1UltColumn.ColumnName)
            End Set
        End Property
        Public Property TipoAiuto() As Int16
            Get
                Return GetFieldShort(Me.Item(Me.dt760_345.TipoAiutoColumn), Me.dt760_345.TipoAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Single-digit list, so exactly 0 to 5 pass, the same test as TipoNorma and
                ' Settore.
                If Not ("0|1|2|3|4|5".Contains(Value.ToString())) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoAiuto della tabella 760_345",
                                                Value.ToString()))
                    Exit Property
                End If
                SetField(Me.Item(Me.dt760_345.TipoAiutoColumn), Value, Me.dt760_345.TipoAiutoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Fifth primary key column. Its stored values are limited to 3 characters by the column
        ''' definition.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me.Item(Me.dt760_345.Sys_NumArcColumn), Me.dt760_345.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me.Item(Me.dt760_345.Sys_NumArcColumn), Value, Me.dt760_345.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can overwrite the auto-increment value, but the table's counter keeps
        ''' advancing from bridator own last value.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me.Item(Me.dt760_345.Sys_IdentityColumn), Me.dt760_345.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me.Item(Me.dt760_345.Sys_IdentityColumn), Value, Me.dt760_345.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added, because its column disallows nulls
        ''' and has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me.Item(Me.dt760_345.Sys_NumDicColumn), Me.dt760_345.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me.Item(Me.dt760_345.Sys_NumDicColumn), Value, Me.dt760_345.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region

    End Class

#End Region

    ''' <summary>
    ''' MyBase.Clone builds a new ds760_345 and replaces bridator tables, so InitVars rebinds the table
    ''' field. Without it, the copy's _760_345 property would return Nothing or a table it no longer
    ''' holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_345 = CType(MyBase.Clone(), ds760_345)
        ' The dataset's InitVars also calls the cloned table's InitVars, so both the table field
        ' and the table's column fields end up referring to the copy.
        cln.InitVars()
        Return cln
    End Function


End Class
