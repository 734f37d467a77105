' Defines a serializable typed DataSet that holds one table named 760_351. A typed table class
' builds or rebinds its columns, and a typed row class reads and writes them through base-class
' helpers. A new set builds the table, its columns and its five-column primary key in code through
' InitClass. A deserialized set instead rebuilds the table from the stored XML schema, merges it
' in, rebinds the cached column fields with InitVars and only then loads the row data. Clone on
' both the set and the table runs InitVars afterwards, because the cached fields must point at the
' clone's own objects. Several Int16 row setters accept only values from a fixed list and show a
' message box instead of storing any other value.
Imports Bridator.Framework.Base

''' <summary>
''' DebuggerStepThrough makes the debugger step over this code. Serializable works together with the
''' protected constructor below that takes a SerializationInfo.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_351
Inherits Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table. InitClass sets it for a new set, and InitVars sets it after
    ''' deserialization or cloning. It stays Nothing when no table named 760_351 exists, and the
    ''' _760_351 property then returns Nothing.
    ''' </summary>
    Private dt760_351 As _760_351DataTable

    ''' <summary>
    ''' Builds an empty set whose single table, columns and primary key are all created in code; no
    ''' rows are added.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Called by the serialization machinery. The schema travels as a string under the key
    ''' XmlSchema, so the table layout is rebuilt from that string instead of from InitClass, and
    ''' the row data is read only afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        'Inizializza se stesso partendo dallo schema
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When there is no schema string, the else branch builds the default layout just as the
        ' public constructor does, and the data is still read at the end.
        If strSchema IsNot Nothing Then
            Dim ds = New DataSet()
            ' ReadXmlSchema fills ds with tables, columns and constraints but no rows. Here ds
            ' serves only as a template for the merge below.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the schema has no table of this name, no typed table is added. InitVars then
            ' finds none and leaves the cached field Nothing.
            If ds.Tables("760_351") IsNot Nothing Then
                ' The wrapping constructor does not run InitClass, so bridator column fields stay unset
                ' until InitVars runs after the merge.
                Me.Tables.Add(New _760_351DataTable(ds.Tables("760_351")))
            End If
            ' The name and the constraint enforcement come from the stored schema, so the rebuilt
            ' set matches the one that was serialized rather than the InitClass defaults.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, so the schema's 760_351 columns and constraints flow
            ' into the empty typed table added above. MissingSchemaAction.Add lets Merge add
            ' elements the target lacks, so any other schema tables arrive as plain DataTables.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge, because only then do the typed table and its columns exist to
            ' be bound.
            InitVars()
        Else
            InitClass()
        End If

        ' Reads the serialized row data into the schema built above, so this call must stay after
        ' the merge and InitVars.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table by name and, through it, the table's own column fields. It runs
    ''' after deserialization and cloning, when the objects exist but the fields do not yet point at
    ''' them.
    ''' </summary>
    Friend Sub InitVars()
        dt760_351 = CType(Me.Tables("760_351"), _760_351DataTable)
        If dt760_351 Is Nothing Then Exit Sub
        dt760_351.InitVars()
    End Sub

    ''' <summary>
    ''' Creates the table in code for a new set. The table's parameterless constructor runs its own
    ''' InitClass, so the columns and key already exist when the table is added here.
    ''' </summary>
    Private Sub InitClass()

        ' New sets take their name from this line, while a deserialized set takes its name from
        ' the stored schema.
        Me.DataSetName = "ds760_351"
        ' With constraints enforced, a duplicate five-column key raises a ConstraintException as
        ' soon as a row is added or bridator key is changed.
        Me.EnforceConstraints = True

        dt760_351 = New _760_351DataTable()
        Me.Tables.Add(dt760_351)

    End Sub

    ''' <summary>
    ''' Returning False keeps design-time serialization from writing out the Tables collection,
    ''' because the constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same for Relations. InitClass defines no relations, so there is nothing to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a subclass or base
    ''' type does not match. It returns Nothing when no table matches or when objtype is Nothing.
    ''' Example: passing GetType(_760_351DataTable) returns the table also held in the _760_351
    ''' property.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Serv_DefBase.DataTableBase

        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType(), objtype) Then Return CType(dt, Serv_DefBase.DataTableBase)
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up again, so it reflects the last run
    ''' of InitClass or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_351() As _760_351DataTable
        Get
            Return dt760_351
        End Get
    End Property

    ''' <summary>
    ''' The base clone copies the schema without rows into new table objects. InitVars therefore
    ''' rebinds the cached fields to the clone's own table; without it, the clone's _760_351 would
    ''' not return that table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet

        Dim cln As ds760_351 = CType(MyBase.Clone, ds760_351)

        cln.InitVars()

        Return cln

    End Function

    ''' <summary>
    ''' Typed table for 760_351. It creates its columns in InitClass or rebinds them in InitVars,
    ''' and it tells the base which row class to build, so the rows it creates are _760_351Row
    ''' instances.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
      Public Class _760_351DataTable
        Inherits Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per column. InitClass creates them for a table built in code,
        ''' and InitVars looks them up by name otherwise. Row properties reach them through the
        ''' read-only Column accessors below.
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

        ''' <summary>
        ''' Builds the table and its columns in code. The name 760_351 must match the name the set
        ''' looks up in InitVars and the name used in the stored schema.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_351")
            Me.InitClass()
            ' These settings tie the table to the yearly database and set bridator update order. The
            ' same values are repeated in the other constructor, so a change must be made in both.
            NomeDatabase = "BNSTUDIO-2023"    ' Nome del DATABASE. Da valorizzare utilizzando il DataProviderManager, mediante un lettore esterno o in Debug manuale.
            YearForDbUnico = "2023"   'ANNO VALIDO DELLA RICHIESTA DI MANUTENZIONE
            Schema = ""
            OrdineAggiornamento = 0  ' Ordine di aggiornamento della tabella
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from table; its columns, constraints and rows are not copied here.
        ''' That is why the set merges the schema into this table afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"    ' Nome del DATABASE. Da valorizzare utilizzando il DataProviderManager, mediante un lettore esterno o in Debug manuale.
            YearForDbUnico = "2023"   'ANNO VALIDO DELLA RICHIESTA DI MANUTENZIONE
            Schema = ""
            OrdineAggiornamento = 0  ' Ordine di aggiornamento della tabella
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name. A missing column leaves bridator field Nothing, and any row
        ''' property using it then fails.
        ''' </summary>
        Friend Sub InitVars()

            ' Each name here must equal the name given in InitClass, since a table built in code
            ' and a table built from a schema are bound by these same lookups.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcChiaveMov = Me.Columns("ChiaveMov")
            dcCodAiuto = Me.Columns("CodAiuto")
            dcCodRegBase = Me.Columns("CodRegBase")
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
            dcTipologiaCosti = Me.Columns("TipologiaCosti")
            dcCostiAgev = Me.Columns("CostiAgev")
            dcIntAiuto = Me.Columns("IntAiuto")
            dcImpAiutoSpet = Me.Columns("ImpAiutoSpet")
            dcTotImpSpetUlt = Me.Columns("TotImpSpetUlt")
            dcNumRighiProg = Me.Columns("NumRighiProg")
            dcNumRighi1Ult = Me.Columns("NumRighi1Ult")
            dcTipoAiuto = Me.Columns("TipoAiuto")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength, and ADO.NET rejects a longer string stored in such a
            ' column with an ArgumentException. Example: FLAG holds at most one character, so the
            ' value AB fails.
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
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property marks this column for code that reads ExtendedProperties;
            ' ADO.NET itself ignores it. Four columns carry it, while Sys_NumArc joins the key
            ' only through the constraint below.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveMov)
            dcCodAiuto = New DataColumn("CodAiuto", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAiuto.MaxLength = 6
            Me.Columns.Add(dcCodAiuto)
            dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRegBase.MaxLength = 2
            Me.Columns.Add(dcCodRegBase)
            ' Int16 columns such as this one have no MaxLength. For the combo-backed ones, the row
            ' setter limits which values are accepted.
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
            ' The amount columns use Int64, except IntAiuto, which is Decimal and is read through
            ' GetFieldDec.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)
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
            dcTipoAiuto = New DataColumn("TipoAiuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoAiuto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' AutoIncrement with seed 1 and step 1 numbers new rows 1, 2, 3 and so on, in the
            ' order NewRow is called. Because AllowDBNull is False, a row cannot be added with
            ' this column empty.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            ' The column has no default and AllowDBNull is False, so Sys_NumDic must be set before
            ' a row is added, or the add raises NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which FindByKey relies
            ' on through Rows.Find. It also sets AllowDBNull False on all five key columns, and
            ' the column order here fixes the order of FindByKey's arguments.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_351", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

            ''' <summary>
            ''' The column accessors return the cached fields. They are Nothing until InitClass or
            ''' InitVars has run on this table, and every row property goes through them.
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

            Public ReadOnly Property CodRegBaseColumn() As DataColumn
            Get
                Return dcCodRegBase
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

            Public ReadOnly Property TipoAiutoColumn() As DataColumn
            Get
                Return dcTipoAiuto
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
        ''' Counts every entry in Rows, including rows marked Deleted whose changes have not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based index into Rows; an index outside 0 to Count minus 1 raises
        ''' IndexOutOfRangeException. The cast holds because NewRowFromBuilder builds the rows as
        ''' _760_351Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_351Row
            Get
                Return CType(Me.Rows(index), _760_351Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone creates a new instance with the schema but no rows, so the column fields
        ''' must be rebound to that instance's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            Dim cln As _760_351DataTable = CType(MyBase.Clone, _760_351DataTable)

            cln.InitVars()

            Return cln

        End Function

        ''' <summary>
        ''' Creates a detached row with this table's schema, and Sys_Identity already holds its next
        ''' number. The row is not in Rows until Add_760_351Row is called.
        ''' </summary>
        Public Function New_760_351Row() As _760_351Row
            Return CType(Me.NewRow, _760_351Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once. Unlike DataRow.Delete, it
        ''' leaves no row in Deleted state behind.
        ''' </summary>
        Public Sub Remove_760_351Row(ByVal row As _760_351Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks. A null in any key column or in Sys_NumDic, or a key
        ''' already held by another row, makes the add fail, and the row stays detached.
        ''' </summary>
        Public Sub Add_760_351Row(ByVal row As _760_351Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows typed as Object, so callers cast each item to _760_351Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The base calls this whenever it builds a row, so NewRow and data loading both produce
        ''' _760_351Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_351Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row class to use; it must match the type returned by
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_351Row)
        End Function

            ''' <summary>
            ''' Looks up a row by the primary key set in InitClass, taking the values in the
            ''' constraint's column order, and returns Nothing when no row matches. Example:
            ''' FindByKey(a, b, c, d, e) returns the row whose ChiavePadreDic is a and whose
            ''' Sys_NumArc is e, provided the three middle columns equal b, c and d.
            ''' </summary>
            Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_351Row
                Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_351Row)
            End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads or writes its column through the base helpers, passing the
    ''' column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
      Public Class _760_351Row
        Inherits Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Set once in the constructor and used by every property to reach the column objects.
        ''' </summary>
        Private dt760_351 As _760_351DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the typed table so each property can reach bridator column field. The cast holds
            ' because only _760_351DataTable builds this row type.
            Me.dt760_351 = CType(Me.Table, _760_351DataTable)
        End Sub

            ''' <summary>
            ''' Getters pass the raw column value and the column name to a base reader. Setters hand
            ''' Me(column), the new value and the name to SetField, and the string setters add no
            ''' check of their own.
            ''' </summary>
            Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt760_351.FLAGColumn), dt760_351.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.FLAGColumn), Value, dt760_351.FLAGColumn.ColumnName)
            End Set
        End Property

            Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_351.DatVarColumn), dt760_351.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.DatVarColumn), Value, dt760_351.DatVarColumn.ColumnName)
            End Set
        End Property

            Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_351.OraVarColumn), dt760_351.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.OraVarColumn), Value, dt760_351.OraVarColumn.ColumnName)
            End Set
        End Property

            Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_351.FlagEditColumn), dt760_351.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.FlagEditColumn), Value, dt760_351.FlagEditColumn.ColumnName)
            End Set
        End Property

            Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_351.ChiavePadreDicColumn), dt760_351.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.ChiavePadreDicColumn), Value, dt760_351.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

            Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_351.ChiavePadreCustomColumn), dt760_351.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.ChiavePadreCustomColumn), Value, dt760_351.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

            Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_351.ChiaveCustomColumn), dt760_351.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.ChiaveCustomColumn), Value, dt760_351.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

            Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt760_351.ChiaveMovColumn), dt760_351.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.ChiaveMovColumn), Value, dt760_351.ChiaveMovColumn.ColumnName)
            End Set
        End Property

            Public Property CodAiuto() As System.String
            Get
                Return GetFieldString(Me(dt760_351.CodAiutoColumn), dt760_351.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.CodAiutoColumn), Value, dt760_351.CodAiutoColumn.ColumnName)
            End Set
        End Property

            Public Property CodRegBase() As System.String
            Get
                Return GetFieldString(Me(dt760_351.CodRegBaseColumn), dt760_351.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.CodRegBaseColumn), Value, dt760_351.CodRegBaseColumn.ColumnName)
            End Set
        End Property

            Public Property Quadro() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.QuadroColumn), dt760_351.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Contains tests for a substring, so a value passes when bridator digits appear inside
                ' one listed token. Here that means exactly 0 to 3; negative values fail on the
                ' minus sign.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.QuadroColumn), Value, dt760_351.QuadroColumn.ColumnName)
                End If
            End Set
        End Property

            Public Property TipoNorma() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.TipoNormaColumn), dt760_351.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 5. For example, 6 becomes the string 6, which the list does not
                ' contain, so a message box appears and the field keeps its old value.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.TipoNormaColumn), Value, dt760_351.TipoNormaColumn.ColumnName)
                End If
            End Set
        End Property

            Public Property Anno() As System.String
            Get
                Return GetFieldString(Me(dt760_351.AnnoColumn), dt760_351.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.AnnoColumn), Value, dt760_351.AnnoColumn.ColumnName)
            End Set
        End Property

            Public Property Numero() As System.String
            Get
                Return GetFieldString(Me(dt760_351.NumeroColumn), dt760_351.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.NumeroColumn), Value, dt760_351.NumeroColumn.ColumnName)
            End Set
        End Property

            Public Property Articolo() As System.String
            Get
                Return GetFieldString(Me(dt760_351.ArticoloColumn), dt760_351.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.ArticoloColumn), Value, dt760_351.ArticoloColumn.ColumnName)
            End Set
        End Property

            Public Property Estensione() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.EstensioneColumn), dt760_351.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The list runs from 0 to 31 without gaps. 32 is rejected because the characters 3
                ' and 2 never appear side by side in the list.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.EstensioneColumn), Value, dt760_351.EstensioneColumn.ColumnName)
                End If
            End Set
        End Property

            Public Property Comma_Num() As System.String
            Get
                Return GetFieldString(Me(dt760_351.Comma_NumColumn), dt760_351.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.Comma_NumColumn), Value, dt760_351.Comma_NumColumn.ColumnName)
            End Set
        End Property

            Public Property Comma_Est() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.Comma_EstColumn), dt760_351.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same 0 to 31 list as Estensione. For example, 7 is stored, while 40 only brings
                ' up the message.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.Comma_EstColumn), Value, dt760_351.Comma_EstColumn.ColumnName)
                End If
            End Set
        End Property

            Public Property Comma_Let() As System.String
            Get
                Return GetFieldString(Me(dt760_351.Comma_LetColumn), dt760_351.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.Comma_LetColumn), Value, dt760_351.Comma_LetColumn.ColumnName)
            End Set
        End Property

            Public Property CodCar() As System.String
            Get
                Return GetFieldString(Me(dt760_351.CodCarColumn), dt760_351.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.CodCarColumn), Value, dt760_351.CodCarColumn.ColumnName)
            End Set
        End Property

            Public Property CodAtt() As System.String
            Get
                Return GetFieldString(Me(dt760_351.CodAttColumn), dt760_351.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.CodAttColumn), Value, dt760_351.CodAttColumn.ColumnName)
            End Set
        End Property

            Public Property Settore() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.SettoreColumn), dt760_351.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 5. A rejected value is not stored, and the caller gets no
                ' exception, only the message.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.SettoreColumn), Value, dt760_351.SettoreColumn.ColumnName)
                End If
            End Set
        End Property

            Public Property TipoSIEG() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.TipoSIEGColumn), dt760_351.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 13. 14 is rejected because the list ends at 13 and the characters
                ' 14 appear nowhere in it.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.TipoSIEGColumn), Value, dt760_351.TipoSIEGColumn.ColumnName)
                End If
            End Set
        End Property

            ''' <summary>
            ''' The parameterless form passes False as the third argument to GetFieldlong; the
            ''' overload below lets the caller choose that flag.
            ''' </summary>
            Public Property Importo() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.ImportoColumn), dt760_351.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_351.ImportoColumn), Value, dt760_351.ImportoColumn.ColumnName)
            End Set
        End Property

            ''' <summary>
            ''' Read-only variant that forwards the caller's flag to GetFieldlong. Writing still
            ''' goes through the parameterless Importo.
            ''' </summary>
            Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.ImportoColumn), dt760_351.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DataIni() As System.String
            Get
                Return GetFieldString(Me(dt760_351.DataIniColumn), dt760_351.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.DataIniColumn), Value, dt760_351.DataIniColumn.ColumnName)
            End Set
        End Property

            Public Property DataFin() As System.String
            Get
                Return GetFieldString(Me(dt760_351.DataFinColumn), dt760_351.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.DataFinColumn), Value, dt760_351.DataFinColumn.ColumnName)
            End Set
        End Property

            Public Property CodRegProg() As System.String
            Get
                Return GetFieldString(Me(dt760_351.CodRegProgColumn), dt760_351.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.CodRegProgColumn), Value, dt760_351.CodRegProgColumn.ColumnName)
            End Set
        End Property

            Public Property CodCom() As System.String
            Get
                Return GetFieldString(Me(dt760_351.CodComColumn), dt760_351.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.CodComColumn), Value, dt760_351.CodComColumn.ColumnName)
            End Set
        End Property

            Public Property TipologiaCosti() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.TipologiaCostiColumn), dt760_351.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The list holds 0 to 20 and then 31, so 21 to 30 are rejected. For example, 25
                ' shows the message, while 31 is stored.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.TipologiaCostiColumn), Value, dt760_351.TipologiaCostiColumn.ColumnName)
                End If
            End Set
        End Property

            ''' <summary>
            ''' Same pattern as Importo: the plain form reads with the flag set to False, and the
            ''' overload below passes the caller's flag through.
            ''' </summary>
            Public Property CostiAgev() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.CostiAgevColumn), dt760_351.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_351.CostiAgevColumn), Value, dt760_351.CostiAgevColumn.ColumnName)
            End Set
        End Property

            Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.CostiAgevColumn), dt760_351.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

            ''' <summary>
            ''' GetFieldDec is the Decimal counterpart of GetFieldlong and takes the same flag. The
            ''' plain form passes False, and the overload below forwards the caller's value.
            ''' </summary>
            Public Property IntAiuto() As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_351.IntAiutoColumn), dt760_351.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(Me(dt760_351.IntAiutoColumn), Value, dt760_351.IntAiutoColumn.ColumnName)
            End Set
        End Property

            Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_351.IntAiutoColumn), dt760_351.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

            ''' <summary>
            ''' Same read pattern as the other Int64 amounts, with the plain form passing False to
            ''' GetFieldlong.
            ''' </summary>
            Public Property ImpAiutoSpet() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.ImpAiutoSpetColumn), dt760_351.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_351.ImpAiutoSpetColumn), Value, dt760_351.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

            Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.ImpAiutoSpetColumn), dt760_351.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

            ''' <summary>
            ''' Same read pattern again; the flagged overload below is read-only, so writes use this
            ''' property.
            ''' </summary>
            Public Property TotImpSpetUlt() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.TotImpSpetUltColumn), dt760_351.TotImpSpetUltColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_351.TotImpSpetUltColumn), Value, dt760_351.TotImpSpetUltColumn.ColumnName)
            End Set
        End Property

            Public ReadOnly Property TotImpSpetUlt(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_351.TotImpSpetUltColumn), dt760_351.TotImpSpetUltColumn.ColumnName, bolNegative)
            End Get
        End Property

            ''' <summary>
            ''' No list check here, unlike the combo-backed Int16 columns, so any Int16 value goes
            ''' straight to SetField.
            ''' </summary>
            Public Property NumRighiProg() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.NumRighiProgColumn), dt760_351.NumRighiProgColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_351.NumRighiProgColumn), Value, dt760_351.NumRighiProgColumn.ColumnName)
            End Set
        End Property

            ''' <summary>
            ''' Also unchecked: any Int16 value is stored as given.
            ''' </summary>
            Public Property NumRighi1Ult() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.NumRighi1UltColumn), dt760_351.NumRighi1UltColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_351.NumRighi1UltColumn), Value, dt760_351.NumRighi1UltColumn.ColumnName)
            End Set
        End Property

            Public Property TipoAiuto() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_351.TipoAiutoColumn), dt760_351.TipoAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same 0 to 5 list as TipoNorma and Settore. For example, 9 is rejected and leaves
                ' the field unchanged.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoAiuto della tabella 760_351", Value.ToString))
                Else
                    SetField(Me(dt760_351.TipoAiutoColumn), Value, dt760_351.TipoAiutoColumn.ColumnName)
                End If
            End Set
        End Property

            ''' <summary>
            ''' Fifth value of the primary key, so it must be set before the row is added, because
            ''' the key columns allow no nulls.
            ''' </summary>
            Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_351.Sys_NumArcColumn), dt760_351.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_351.Sys_NumArcColumn), Value, dt760_351.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

            ''' <summary>
            ''' NewRow already filled this column from the autoincrement counter, and assigning
            ''' through this setter replaces that number.
            ''' </summary>
            Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_351.Sys_IdentityColumn), dt760_351.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_351.Sys_IdentityColumn), Value, dt760_351.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

            ''' <summary>
            ''' Must be given a value before the row is added, because the column allows no nulls
            ''' and has no default.
            ''' </summary>
            Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_351.Sys_NumDicColumn), dt760_351.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                SetField(Me(dt760_351.Sys_NumDicColumn), Value, dt760_351.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
