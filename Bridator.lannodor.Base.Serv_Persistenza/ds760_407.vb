' Holds one typed in-memory table named 760_407 inside a DataSet subclass, together with a typed
' table class that defines its columns and key and a typed row class that reads and writes each
' column. The outer set builds the table from code through InitClass, or, on deserialization,
' rebuilds it from an XML schema carried in the serialization data and then binds its fields
' through InitVars. Every row property reaches its column through the table's cached DataColumn
' fields, so the table's InitClass or InitVars must have run before any row is used. Setters for
' several Int16 columns look the value up in a pipe-separated list of allowed codes before storing
' it, while all other setters pass the value straight to SetField.
Imports System.Runtime.Serialization

Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_407
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table in Tables, returned by the _760_407 property. InitClass
    ''' sets it on construction from code, and InitVars sets it after deserialization or cloning. It
    ''' stays Nothing if a deserialized schema holds no table named 760_407, and code that reads the
    ''' property must then handle Nothing.
    ''' </summary>
    Private dt760_407 As _760_407DataTable

    ''' <summary>
    ''' DataSet constructor
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' InitClass builds the table and bridator columns from code. The deserializing constructor uses
        ' it only when no schema was serialized.
        InitClass()
    End Sub

    ''' <summary>
    ''' DataSet constructor
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The schema string is read first, and whether it is present alone decides between
        ' rebuilding the set from that schema and building it from code as the public constructor
        ' does.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet parses the schema so that its table can be passed to the typed
            ' table's table-taking constructor, which takes only the name from it. The scratch set
            ' is then merged into this one.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema names no 760_407 table, nothing is added here, and InitVars later
            ' leaves dt760_407 as Nothing.
            If Not (ds.Tables("760_407") Is Nothing) Then
                Me.Tables.Add(New _760_407DataTable(ds.Tables("760_407")))
            End If
            ' The set name and the constraint enforcement come from the schema on this path, not
            ' from the values that InitClass assigns.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the columns and constraints from the schema into the
            ' typed table, whose table-taking constructor creates no columns of bridator own.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow Merge. Before the merge the typed table has no columns, so every Columns
            ' lookup in the table's InitVars would return Nothing.
            InitVars()
        Else
            ' No schema was serialized, so the table, its columns and the unique key are created
            ' from code.
            InitClass()
        End If
        ' Runs last, so the serialized row data in info is loaded into tables whose columns and
        ' constraints already exist.
        Me.GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Re-binds dt760_407 by name to the table already in Tables and asks that table to re-bind its
    ''' column fields. It creates nothing. The deserializing constructor calls it after Merge and
    ''' Clone calls it on the copy, because in both cases the tables exist but the typed fields are
    ''' not yet set. The CType throws InvalidCastException if a table named 760_407 exists but is
    ''' not the typed class.
    ''' </summary>
    Friend Sub InitVars()

        dt760_407 = CType(Me.Tables("760_407"), _760_407DataTable)
        ' The guard covers a schema without this table. The table-level InitVars is then skipped
        ' and every typed accessor stays Nothing.
        If Not dt760_407 Is Nothing Then dt760_407.InitVars()

    End Sub

    ''' <summary>
    ''' Initialize Class
    ''' </summary>
    Private Sub InitClass()

        ' The name and enforcement set here apply only to sets built from code. The deserializing
        ' path copies both from the schema instead.
        Me.DataSetName = "ds760_407"
        ' With enforcement on, the unique key and the non-null columns of the table are checked as
        ' rows are added or changed.
        Me.EnforceConstraints = True

        ' The typed table's parameterless constructor runs its own InitClass, so the table is
        ' added already holding all its columns and the unique constraint.
        dt760_407 = New _760_407DataTable()
        Me.Tables.Add(dt760_407)

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations tells design-time code serialization
    ''' not to write out Tables and Relations, because InitClass recreates them whenever the set is
    ''' constructed.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type. Type.Equals does not match subclasses, so passing a
    ''' base type such as DataTableBase finds nothing unless a table is exactly that type. With the
    ''' single table here, GetType(_760_407DataTable) returns it and any other type returns Nothing.
    ''' When several tables match, the first in Tables order wins.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each item As DataTable In Me.Tables
            ' The matched DataTable is narrowed to DataTableBase on return, so objtype should name
            ' a type that derives from DataTableBase.
            If item.GetType.Equals(objtype) Then Return item
        Next
        Return Nothing
    End Function

#Region " Proprieta' "
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. After deserialization or cloning it
    ''' is only meaningful once InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_407() As _760_407DataTable
        Get
            Return Me.dt760_407
        End Get
    End Property

#End Region

    ''' <summary>
    ''' MyBase.Clone returns a copy of the set's structure without its rows, and the CType assumes
    ''' that copy is a ds760_407. InitVars then re-reads the table by name from the copy's own
    ''' Tables, so the copy's typed field and its Tables collection refer to the same table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim newObj As ds760_407 = CType(MyBase.Clone, ds760_407)

        newObj.InitVars()

        Return newObj
    End Function

    ''' <summary>
    ''' Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_407DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Typed table for the 760_407 section. The column fields are set either by InitClass,
        ''' which creates the columns, or by InitVars, which picks up columns already present. Every
        ''' row property reads bridator column through these fields.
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
        Private dcObbiettivo As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcTotImpSpetUlt As DataColumn
        Private dcNumRighiProg As DataColumn
        Private dcNumRighi1Ult As DataColumn
        Private dcImpDaPDS As DataColumn
        ''' <summary>
        ''' Sys_NumArc is the fifth column of the unique key built in InitClass, together with
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom and ChiaveMov.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn 'Autoincrement
        Private dcSys_NumDic As DataColumn

#Region " Costruttori "

        ''' <summary>
        ''' Constructor
        ''' </summary>
        Friend Sub New()
            ' The name given here is the one that the set's InitVars and the deserializing
            ' constructor use to find this table in Tables. Renaming it in one place only would
            ' leave the typed field Nothing.
            MyBase.New("760_407")

            'InitClass perchè altrimenti codresult ha dimensione 2 e dovrebbe avere dimensione 1
            InitClass()

            ' These base-class settings are assigned with the same values in both constructors, so
            ' a table rebuilt from a schema carries the same settings as one built from code.
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Constructor
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Used by the deserializing constructor of the set. Only the name of the given table
            ' is taken here: its columns are not copied and InitClass is not called. The table
            ' therefore has no columns until the set merges the schema in and calls InitVars.
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub
#End Region

        ''' <summary>
        ''' Looks up each column by name in the existing Columns and stores it in its field. A name
        ''' that is absent leaves that field Nothing, and the matching row property then fails when
        ''' used. The names here must match those in InitClass, because a deserialized or cloned
        ''' table gets its columns only from the schema or the clone, never from InitClass.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodAiuto = Me.Columns("CodAiuto")
            dcQuadro = Me.Columns("Quadro")
            dcTipoNorma = Me.Columns("TipoNorma")
            dcAnno = Me.Columns("Anno")
            dcNumero = Me.Columns("Numero")
            dcArticolo = Me.Columns("Articolo")
            dcEstensione = Me.Columns("Estensione")
            dcComma_Num = Me.Columns("Comma_Num")
            dcComma_Est = Me.Columns("Comma_Est")
            dcComma_Let = Me.Columns("Comma_Let")
            dcCodCar = Me.Columns("CodCar")
            dcCodAtt = Me.Columns("CodAtt")
            dcSettore = Me.Columns("Settore")
            dcTipoSIEG = Me.Columns("TipoSIEG")
            dcImporto = Me.Columns("Importo")
            dcDataIni = Me.Columns("DataIni")
            dcDataFin = Me.Columns("DataFin")
            dcCodRegProg = Me.Columns("CodRegProg")
            dcCodCom = Me.Columns("CodCom")
            dcObbiettivo = Me.Columns("Obbiettivo")
            dcTipologiaCosti = Me.Columns("TipologiaCosti")
            dcCostiAgev = Me.Columns("CostiAgev")
            dcIntAiuto = Me.Columns("IntAiuto")
            dcImpAiutoSpet = Me.Columns("ImpAiutoSpet")
            dcTotImpSpetUlt = Me.Columns("TotImpSpetUlt")
            dcNumRighiProg = Me.Columns("NumRighiProg")
            dcNumRighi1Ult = Me.Columns("NumRighi1Ult")
            dcImpDaPDS = Me.Columns("ImpDaPDS")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, adds each one, and then adds the unique key. The
        ''' order sets the column ordinals, so positional readers see FLAG at 0 and Sys_NumDic last.
        ''' Every column maps as an XML element. MaxLength on a string column makes a longer
        ''' assignment throw instead of truncating: FLAG accepts one character and CodCar up to
        ''' twenty.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            With dcChiavePadreDic
                .MaxLength = 4
                ' The PK extended property is metadata attached to the column. On its own it
                ' creates no key. The key the table enforces is the constraint added at the end of
                ' InitClass.
                .ExtendedProperties.Add("PK", True)
            End With
            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            With dcChiavePadreCustom
                .MaxLength = 3
                .ExtendedProperties.Add("PK", True)
            End With
            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            With dcChiaveCustom
                .MaxLength = 3
                .ExtendedProperties.Add("PK", True)
            End With
            Me.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            With dcChiaveMov
                .MaxLength = 4
                .ExtendedProperties.Add("PK", True)
            End With
            Me.Columns.Add(dcChiaveMov)

            dcCodAiuto = New DataColumn("CodAiuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            With dcCodAiuto
                .MaxLength = 3
                ' CodAiuto carries the PK property too but is not one of the constraint's five
                ' columns, so two rows that differ only in CodAiuto have the same enforced key.
                .ExtendedProperties.Add("PK", True)
            End With
            Me.Columns.Add(dcCodAiuto)

            ' Quadro is stored as Int16 with no range on the column itself. The set of codes it
            ' accepts is checked only by the row's Quadro setter.
            dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcQuadro)

            dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoNorma)

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Me.Columns.Add(dcAnno)

            dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumero.MaxLength = 5
            Me.Columns.Add(dcNumero)

            dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArticolo.MaxLength = 5
            Me.Columns.Add(dcArticolo)

            dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEstensione)

            dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComma_Num.MaxLength = 5
            Me.Columns.Add(dcComma_Num)

            dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcComma_Est)

            dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComma_Let.MaxLength = 5
            Me.Columns.Add(dcComma_Let)

            dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCar.MaxLength = 20
            Me.Columns.Add(dcCodCar)

            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            Me.Columns.Add(dcCodAtt)

            dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSettore)

            dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSIEG)

            ' The four Int64 columns (Importo, CostiAgev, ImpAiutoSpet, TotImpSpetUlt) and the
            ' Decimal IntAiuto are the columns for which the row class offers a getter overload
            ' that takes a bolNegative flag.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)

            ' DataIni and DataFin are stored as text of up to eight characters. No date format or
            ' ordering between them is checked here.
            dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            Me.Columns.Add(dcDataIni)

            dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            Me.Columns.Add(dcDataFin)

            dcCodRegProg = New DataColumn("CodRegProg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRegProg.MaxLength = 2
            Me.Columns.Add(dcCodRegProg)

            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)

            dcObbiettivo = New DataColumn("Obbiettivo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcObbiettivo)

            dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipologiaCosti)

            dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAgev)

            dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIntAiuto)

            dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpAiutoSpet)

            dcTotImpSpetUlt = New DataColumn("TotImpSpetUlt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTotImpSpetUlt)

            dcNumRighiProg = New DataColumn("NumRighiProg", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighiProg)

            dcNumRighi1Ult = New DataColumn("NumRighi1Ult", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcNumRighi1Ult)

            dcImpDaPDS = New DataColumn("ImpDaPDS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpDaPDS)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Sys_Identity numbers the rows of this table instance: the first new row gets 1, the
            ' next 2, and so on, with step 1. The column is not part of the unique key, so it
            ' plays no part in FindByKey.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            With dcSys_Identity
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            Me.Columns.Add(dcSys_Identity)

            ' Sys_NumDic disallows DBNull and has no default, so a row must have it set before
            ' Add_760_407Row. Otherwise adding the row raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            With dcSys_NumDic
                .AllowDBNull = False
            End With
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which also makes its
            ' five columns non-null. FindByKey relies on it and passes values in this column
            ' order. A second row with the same five values throws ConstraintException on add,
            ' while two rows that match on the four Chiave columns but have Sys_NumArc "001" and
            ' "002" are both accepted.
            Constraints.Add(New UniqueConstraint("Uqc760_407", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

#Region " Proprieta' "
        ''' <summary>
        ''' Each Column property returns the field set by InitClass or InitVars. It is Nothing until
        ''' one of them has run, or when InitVars found no column of that name.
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CodAiutoColumn() As DataColumn
            Get
                Return dcCodAiuto
            End Get
        End Property
        Public ReadOnly Property QuadroColumn() As DataColumn
            Get
                Return dcQuadro
            End Get
        End Property
        Public ReadOnly Property TipoNormaColumn() As DataColumn
            Get
                Return dcTipoNorma
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
        Public ReadOnly Property NumeroColumn() As DataColumn
            Get
                Return dcNumero
            End Get
        End Property
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return dcArticolo
            End Get
        End Property
        Public ReadOnly Property EstensioneColumn() As DataColumn
            Get
                Return dcEstensione
            End Get
        End Property
        Public ReadOnly Property Comma_NumColumn() As DataColumn
            Get
                Return dcComma_Num
            End Get
        End Property
        Public ReadOnly Property Comma_EstColumn() As DataColumn
            Get
                Return dcComma_Est
            End Get
        End Property
        Public ReadOnly Property Comma_LetColumn() As DataColumn
            Get
                Return dcComma_Let
            End Get
        End Property
        Public ReadOnly Property CodCarColumn() As DataColumn
            Get
                Return dcCodCar
            End Get
        End Property
        Public ReadOnly Property CodAttColumn() As DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property
        Public ReadOnly Property SettoreColumn() As DataColumn
            Get
                Return dcSettore
            End Get
        End Property
        Public ReadOnly Property TipoSIEGColumn() As DataColumn
            Get
                Return dcTipoSIEG
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        Public ReadOnly Property DataIniColumn() As DataColumn
            Get
                Return dcDataIni
            End Get
        End Property
        Public ReadOnly Property DataFinColumn() As DataColumn
            Get
                Return dcDataFin
            End Get
        End Property
        Public ReadOnly Property CodRegProgColumn() As DataColumn
            Get
                Return dcCodRegProg
            End Get
        End Property
        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return dcCodCom
            End Get
        End Property
        Public ReadOnly Property ObbiettivoColumn() As DataColumn
            Get
                Return dcObbiettivo
            End Get
        End Property
        Public ReadOnly Property TipologiaCostiColumn() As DataColumn
            Get
                Return dcTipologiaCosti
            End Get
        End Property
        Public ReadOnly Property CostiAgevColumn() As DataColumn
            Get
                Return dcCostiAgev
            End Get
        End Property
        Public ReadOnly Property IntAiutoColumn() As DataColumn
            Get
                Return dcIntAiuto
            End Get
        End Property
        Public ReadOnly Property ImpAiutoSpetColumn() As DataColumn
            Get
                Return dcImpAiutoSpet
            End Get
        End Property
        Public ReadOnly Property TotImpSpetUltColumn() As DataColumn
            Get
                Return dcTotImpSpetUlt
            End Get
        End Property
        Public ReadOnly Property NumRighiProgColumn() As DataColumn
            Get
                Return dcNumRighiProg
            End Get
        End Property
        Public ReadOnly Property NumRighi1UltColumn() As DataColumn
            Get
                Return dcNumRighi1Ult
            End Get
        End Property
        Public ReadOnly Property ImpDaPDSColumn() As DataColumn
            Get
                Return dcImpDaPDS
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
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count-1 throws from Rows. The
        ''' cast holds because NewRowFromBuilder creates only _760_407Row instances.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_407Row
            Get
                Return CType(Me.Rows(index), _760_407Row)
            End Get
        End Property
#End Region

        ''' <summary>
        ''' MyBase.Clone copies the structure and constraints without rows. InitVars then re-reads
        ''' each column by name from the copy's own Columns, so the copy's fields do not refer to
        ''' columns of the original table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim newTable As _760_407DataTable = CType(MyBase.Clone, _760_407DataTable)

            newTable.InitVars()

            Return newTable
        End Function

        ''' <summary>
        ''' CreateNew DataRow
        ''' </summary>
        Public Function New_760_407Row() As _760_407Row
            ' NewRow builds the row through NewRowFromBuilder, which is why this cast succeeds.
            ' The row is detached and joins the table only when it is passed to Add_760_407Row.
            Return CType(Me.NewRow, _760_407Row)
        End Function

        ''' <summary>
        ''' Remove DataRow
        ''' </summary>
        Public Sub Remove_760_407Row(ByVal row As _760_407Row)
            ' Rows.Remove takes the row out of the collection at once rather than leaving it
            ' marked Deleted, so no pending deletion remains to be seen by code that reads row
            ' states later.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Add DataRow
        ''' </summary>
        Public Sub Add_760_407Row(ByVal row As _760_407Row)
            ' The unique key and the non-null columns are checked here. A duplicate key, or a
            ' missing Sys_NumDic or key value, throws, and the row is not added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' IEnumerator GetEnumerator
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows directly, so items come back typed as Object and must be cast to
            ' _760_407Row. Adding or removing rows during the loop invalidates the enumerator.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' CreateNew DataRowBuilder
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Together with GetRowType, this override makes NewRow and the table's row-type
            ' queries produce _760_407Row, which the casts in Item, New_760_407Row and FindByKey
            ' depend on.
            Return New _760_407Row(builder)
        End Function

        ''' <summary>
        ''' GetType relative at DataRow
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_407Row)
        End Function

        ''' <summary>
        ''' FindByKey
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_407Row
            ' Rows.Find searches the primary key set by the unique constraint, so the five values
            ' must be given in the constraint's column order. It returns Nothing when no row
            ' matches, and the CType passes that Nothing through.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_407Row)
        End Function

    End Class


    ''' <summary>
    ''' Represents strongly named DataRow
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_407Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once from Me.Table in the constructor. NewRowFromBuilder guarantees that the table
        ''' is the typed class, so the cast there does not fail for rows made by this table.
        ''' </summary>
        Private dt760_407 As _760_407DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The typed table is cached once at construction, and every row property reads bridator
            ' column through it.
            dt760_407 = CType(Me.Table, _760_407DataTable)
        End Sub

#Region " Proprieta' "
        ''' <summary>
        ''' Getters pass the raw cell and the column name to a base helper chosen by column type
        ''' (GetFieldString, GetFieldShort, GetFieldlong, GetFieldDec or GetFieldInt). Setters pass
        ''' the current cell, the new value and the name to SetField. Every property reaches its
        ''' column through the table's cached field, never by a name lookup on the row.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.FLAGColumn), Me.dt760_407.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.FLAGColumn), Value, Me.dt760_407.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.DatVarColumn), Me.dt760_407.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.DatVarColumn), Value, Me.dt760_407.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.OraVarColumn), Me.dt760_407.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.OraVarColumn), Value, Me.dt760_407.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.FlagEditColumn), Me.dt760_407.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.FlagEditColumn), Value, Me.dt760_407.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' One of the five columns of the table's unique key, with ChiavePadreCustom, ChiaveCustom,
        ''' ChiaveMov and Sys_NumArc. The column holds at most four characters.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.ChiavePadreDicColumn), Me.dt760_407.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.ChiavePadreDicColumn), Value, Me.dt760_407.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.ChiavePadreCustomColumn), Me.dt760_407.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.ChiavePadreCustomColumn), Value, Me.dt760_407.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.ChiaveCustomColumn), Me.dt760_407.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.ChiaveCustomColumn), Value, Me.dt760_407.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.ChiaveMovColumn), Me.dt760_407.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.ChiaveMovColumn), Value, Me.dt760_407.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property CodAiuto() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.CodAiutoColumn), Me.dt760_407.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.CodAiutoColumn), Value, Me.dt760_407.CodAiutoColumn.ColumnName)
            End Set
        End Property
        Public Property Quadro() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.QuadroColumn), Me.dt760_407.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                ' The check is a text search on the pipe-separated list, not a parse: Value 7
                ' becomes "7", which is found, so it is stored. A value that is not found only
                ' raises a message box. The field keeps bridator previous value and no exception
                ' reaches the caller, so code that sets this property can't tell that the
                ' assignment was dropped.
                Dim CodiciVal As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "Quadro", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.QuadroColumn), Value, Me.dt760_407.QuadroColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Uses the same containment check as Quadro with the list 0, 1, 2, 3, 5. Value 5 is found
        ''' and stored. Value 4 becomes "4", which does not occur in the text, so only the message
        ''' appears and the field is unchanged.
        ''' </summary>
        Public Property TipoNorma() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.TipoNormaColumn), Me.dt760_407.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|5"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "TipoNorma", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.TipoNormaColumn), Value, Me.dt760_407.TipoNormaColumn.ColumnName)
                End If

            End Set
        End Property
        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.AnnoColumn), Me.dt760_407.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.AnnoColumn), Value, Me.dt760_407.AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property Numero() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.NumeroColumn), Me.dt760_407.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.NumeroColumn), Value, Me.dt760_407.NumeroColumn.ColumnName)
            End Set
        End Property
        Public Property Articolo() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.ArticoloColumn), Me.dt760_407.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.ArticoloColumn), Value, Me.dt760_407.ArticoloColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The allowed list runs from 0 to 31. Value 31 is stored. Value 32 becomes "32", which
        ''' does not occur in the text, so it is reported and dropped. A negative value never
        ''' matches, because the list contains no minus sign.
        ''' </summary>
        Public Property Estensione() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.EstensioneColumn), Me.dt760_407.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "Estensione", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.EstensioneColumn), Value, Me.dt760_407.EstensioneColumn.ColumnName)
                End If

            End Set
        End Property
        Public Property Comma_Num() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.Comma_NumColumn), Me.dt760_407.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.Comma_NumColumn), Value, Me.dt760_407.Comma_NumColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Applies the same 0 to 31 list and the same report-and-drop behaviour as Estensione.
        ''' </summary>
        Public Property Comma_Est() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.Comma_EstColumn), Me.dt760_407.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "Comma_Est", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.Comma_EstColumn), Value, Me.dt760_407.Comma_EstColumn.ColumnName)
                End If

            End Set
        End Property
        Public Property Comma_Let() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.Comma_LetColumn), Me.dt760_407.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.Comma_LetColumn), Value, Me.dt760_407.Comma_LetColumn.ColumnName)
            End Set
        End Property
        Public Property CodCar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.CodCarColumn), Me.dt760_407.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.CodCarColumn), Value, Me.dt760_407.CodCarColumn.ColumnName)
            End Set
        End Property
        Public Property CodAtt() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.CodAttColumn), Me.dt760_407.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.CodAttColumn), Value, Me.dt760_407.CodAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The allowed list runs from 0 to 5. Value 12 becomes "12", which does not occur because 1
        ''' and 2 are separated by a pipe, so it is reported and dropped. Value 5 is found and
        ''' stored.
        ''' </summary>
        Public Property Settore() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.SettoreColumn), Me.dt760_407.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|4|5"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "Settore", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.SettoreColumn), Value, Me.dt760_407.SettoreColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' The allowed list runs from 0 to 13. Value 13 is found and stored, while 14 is reported
        ''' through the message box and the field keeps its old value.
        ''' </summary>
        Public Property TipoSIEG() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.TipoSIEGColumn), Me.dt760_407.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "TipoSIEG", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.TipoSIEGColumn), Value, Me.dt760_407.TipoSIEGColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' The plain getter passes False as the sign flag to GetFieldlong, and the indexed overload
        ''' below lets the caller choose the flag. The setter stores any Int64 with no range or list
        ''' check.
        ''' </summary>
        Public Property Importo() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.ImportoColumn), Me.dt760_407.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_407.ImportoColumn), Value, Me.dt760_407.ImportoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of Importo that forwards bolNegative to GetFieldlong. Importo and
        ''' Importo(False) make the same call.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.ImportoColumn), Me.dt760_407.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DataIni() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.DataIniColumn), Me.dt760_407.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.DataIniColumn), Value, Me.dt760_407.DataIniColumn.ColumnName)
            End Set
        End Property
        Public Property DataFin() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.DataFinColumn), Me.dt760_407.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.DataFinColumn), Value, Me.dt760_407.DataFinColumn.ColumnName)
            End Set
        End Property
        Public Property CodRegProg() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.CodRegProgColumn), Me.dt760_407.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.CodRegProgColumn), Value, Me.dt760_407.CodRegProgColumn.ColumnName)
            End Set
        End Property
        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.CodComColumn), Me.dt760_407.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.CodComColumn), Value, Me.dt760_407.CodComColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The allowed list runs from 0 to 4. Value 4 is stored, while Value 5 is reported and not
        ''' stored.
        ''' </summary>
        Public Property Obbiettivo() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.ObbiettivoColumn), Me.dt760_407.ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|4"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "Obbiettivo", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.ObbiettivoColumn), Value, Me.dt760_407.ObbiettivoColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' The list jumps from 20 to 31. Value 31 is stored, while 21 to 30 are reported and
        ''' dropped. Value 3 is found both as its own code and inside "31", so it is stored either
        ''' way.
        ''' </summary>
        Public Property TipologiaCosti() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.TipologiaCostiColumn), Me.dt760_407.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)

                Dim CodiciVal As String = "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31"

                If Not CodiciVal.Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna {1} della tabella {2}", Value.ToString, "TipologiaCosti", "760_407"))
                Else
                    Me.SetField(Me.Item(Me.dt760_407.TipologiaCostiColumn), Value, Me.dt760_407.TipologiaCostiColumn.ColumnName)
                End If

            End Set
        End Property
        ''' <summary>
        ''' Follows the same pattern as Importo: the plain getter passes False and the overload
        ''' below passes the caller's flag to GetFieldlong.
        ''' </summary>
        Public Property CostiAgev() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.CostiAgevColumn), Me.dt760_407.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_407.CostiAgevColumn), Value, Me.dt760_407.CostiAgevColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.CostiAgevColumn), Me.dt760_407.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal counterpart of the Int64 pairs. It reads through GetFieldDec with the same
        ''' sign-flag convention, passing False for the plain getter.
        ''' </summary>
        Public Property IntAiuto() As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_407.IntAiutoColumn), Me.dt760_407.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me.Item(Me.dt760_407.IntAiutoColumn), Value, Me.dt760_407.IntAiutoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me.Item(Me.dt760_407.IntAiutoColumn), Me.dt760_407.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpAiutoSpet() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.ImpAiutoSpetColumn), Me.dt760_407.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_407.ImpAiutoSpetColumn), Value, Me.dt760_407.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.ImpAiutoSpetColumn), Me.dt760_407.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property TotImpSpetUlt() As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.TotImpSpetUltColumn), Me.dt760_407.TotImpSpetUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me.Item(Me.dt760_407.TotImpSpetUltColumn), Value, Me.dt760_407.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_407.TotImpSpetUltColumn), Me.dt760_407.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on the Int16 setters store the value with no code-list check, unlike Quadro
        ''' and the other coded columns above.
        ''' </summary>
        Public Property NumRighiProg() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.NumRighiProgColumn), Me.dt760_407.NumRighiProgColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt760_407.NumRighiProgColumn), Value, Me.dt760_407.NumRighiProgColumn.ColumnName)
            End Set
        End Property
        Public Property NumRighi1Ult() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.NumRighi1UltColumn), Me.dt760_407.NumRighi1UltColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt760_407.NumRighi1UltColumn), Value, Me.dt760_407.NumRighi1UltColumn.ColumnName)
            End Set
        End Property
        Public Property ImpDaPDS() As Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_407.ImpDaPDSColumn), Me.dt760_407.ImpDaPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me.Item(Me.dt760_407.ImpDaPDSColumn), Value, Me.dt760_407.ImpDaPDSColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last column of the unique key, capped at three characters, so it must be set before the
        ''' row is added.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_407.Sys_NumArcColumn), Me.dt760_407.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me.Item(Me.dt760_407.Sys_NumArcColumn), Value, Me.dt760_407.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Assigning here replaces the number the column generated for this row. A value already
        ''' used by another row is not rejected, because Sys_Identity is not part of the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_407.Sys_IdentityColumn), Me.dt760_407.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.Item(Me.dt760_407.Sys_IdentityColumn), Value, Me.dt760_407.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Must be set before the row is added, because the column disallows DBNull and has no
        ''' default value.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_407.Sys_NumDicColumn), Me.dt760_407.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me.Item(Me.dt760_407.Sys_NumDicColumn), Value, Me.dt760_407.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
