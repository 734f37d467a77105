' Holds one typed in-memory table, "760_406", inside a framework DataSet, together with its typed
' table and typed row classes. A new set builds the table's columns and a five-column primary key
' directly. A deserialized or cloned set instead gets its columns from a schema or a base clone,
' and then InitVars binds the cached column fields. Rows are always created through
' NewRowFromBuilder, so they come out as the typed row, and each row property reaches its column
' through the table's column accessors. Every typed field depends on InitClass or InitVars having
' run first, and code that reads a field before that gets Nothing.
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed data set holding the single table "760_406". The debugger steps over bridator members, so
''' breakpoints inside them are not hit when stepping.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_406
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " architectural elements "

    ''' <summary>
    ''' The one typed table of the set. InitClass or InitVars assigns it, and it stays Nothing when
    ''' a deserialized schema has no table named "760_406".
    ''' </summary>
    Private dt760_406 As _760_406DataTable


    ''' <summary>
    ''' Builds an empty set with the full table layout, so rows can be added straight away.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the set from serialized data. With an "XmlSchema" entry the table comes from that
    ''' schema; without one it gets the standard layout from InitClass. In both cases
    ''' GetSerializationData then loads the serialized content into the set.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when the "XmlSchema" entry is missing entirely, so the
        ' Nothing test below only covers an entry that was stored as null.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema string is loaded into a scratch DataSet first, so bridator table name,
            ' constraint setting and columns can be copied across.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table of this name, the set keeps its name and settings but
            ' holds no typed table, and the _760_406 property then returns Nothing.
            If Not (ds.Tables("760_406") Is Nothing) Then
                ' The table built here gets only its name from the scratch table, with no columns.
                ' Its columns arrive with the Merge below.
                Me.Tables.Add(New _760_406DataTable(ds.Tables("760_406")))
            End If
            Me.DataSetName = ds.DataSetName
            ' Copying EnforceConstraints keeps the deserialized set in the same constraint mode as
            ' the one that was serialized.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add copies into the typed table every column and
            ' constraint it lacks, here all of them. With preserveChanges False, incoming values
            ' replace any existing ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must follow the Merge: before it the table has no columns, and each cached
            ' column field would be bound to Nothing.
            InitVars()
        Else
            ' No schema was stored, so the set falls back to the same layout a new set gets.
            InitClass()
        End If
        ' Runs on both branches, after the table and its columns exist, because the serialized
        ' data needs the schema in place to load into.
        Me.GetSerializationData(info, context)

    End Sub

#End Region

#Region " architectural methods "

    ''' <summary>
    ''' Rebinds the typed table field by the name "760_406", then lets the table rebind bridator
    ''' column fields. Used after deserialization and cloning. If the table is absent, the field
    ''' stays Nothing and the table step is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_406 = CType(Me.Tables("760_406"), _760_406DataTable)
        If Not dt760_406 Is Nothing Then
            dt760_406.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Called only from the parameterless constructor and from the no-schema deserialization
    ''' branch. Both need the set named "ds760_406" with one fully built table.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_406"
        ' Turn on EnforceConstraints
        Me.EnforceConstraints = True
        ' The parameterless table constructor builds every column and the primary key, so no
        ' separate InitVars call is needed on this path.
        dt760_406 = New _760_406DataTable()
        Me.Tables.Add(dt760_406)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property. The table is
    ''' always recreated by InitClass or by the serialization constructor instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are not persisted either, and nothing in this class creates any.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in order and returns the first one whose runtime type equals objtype
    ''' exactly, so a subclass of the requested type does not match. For example,
    ''' GetTabellaByType(GetType(_760_406DataTable)) returns the table built by InitClass, and any
    ''' type with no match returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Type.Equals(dt.GetType, objType) Then
                Return dt
            End If
        Next
        Return Nothing

    End Function

#End Region

    ''' <summary>
    ''' Returns the cached field, not a lookup by name, so it is only correct after InitClass or
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property [_760_406]() As _760_406DataTable
        Get
            Return Me.dt760_406
        End Get
    End Property
    ''' <summary>
    ''' The base clone copies the schema only, not the rows. InitVars is needed so the clone's
    ''' typed fields refer to bridator own table instead of staying unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_406 = CType(MyBase.Clone(), ds760_406)
        cln.InitVars()
        Return cln
    End Function


#Region " TypedTableBase "

    ''' <summary>
    ''' Typed table with 34 columns. Its fields cache each DataColumn so row properties avoid name
    ''' lookups. A table built with the parameterless constructor is complete. A table built from
    ''' another table needs its columns added afterwards, followed by InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_406DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached column per table column. InitClass creates them all, and InitVars rebinds
        ''' them by name on tables that were built elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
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
        Private dcDataIni As DataColumn
        Private dcDataFin As DataColumn
        Private dcCodReg As DataColumn
        Private dcCodCom As DataColumn
        Private dcObbiettivo As DataColumn
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Builds a complete table with all bridator columns. The framework settings assigned here
        ''' must stay identical to those in New(table).
        ''' </summary>
        Friend Sub New()
            ' The name "760_406" must match the name the set and the serialization constructor use
            ' to find the table.
            MyBase.New("760_406")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the source table's name, with no columns, constraints or rows. The caller
        ''' must supply the columns, as the serialization constructor does through Merge, and then
        ''' call InitVars.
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
        ''' Binds each typed field to the column of the same name. A name missing from the table
        ''' leaves bridator field Nothing, and the matching row property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcChiaveMov = MyBase.Columns("ChiaveMov")
            Me.dcCodRegBase = MyBase.Columns("CodRegBase")
            Me.dcQuadro = MyBase.Columns("Quadro")
            Me.dcTipoNorma = MyBase.Columns("TipoNorma")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcNumero = MyBase.Columns("Numero")
            Me.dcArticolo = MyBase.Columns("Articolo")
            Me.dcEstensione = MyBase.Columns("Estensione")
            Me.dcComma_Num = MyBase.Columns("Comma_Num")
            Me.dcComma_Est = MyBase.Columns("Comma_Est")
            Me.dcComma_Let = MyBase.Columns("Comma_Let")
            Me.dcCodCar = MyBase.Columns("CodCar")
            Me.dcCodAtt = MyBase.Columns("CodAtt")
            Me.dcSettore = MyBase.Columns("Settore")
            Me.dcTipoSIEG = MyBase.Columns("TipoSIEG")
            Me.dcDataIni = MyBase.Columns("DataIni")
            Me.dcDataFin = MyBase.Columns("DataFin")
            Me.dcCodReg = MyBase.Columns("CodReg")
            Me.dcCodCom = MyBase.Columns("CodCom")
            Me.dcObbiettivo = MyBase.Columns("Obbiettivo")
            Me.dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
            Me.dcCostiAgev = MyBase.Columns("CostiAgev")
            Me.dcIntAiuto = MyBase.Columns("IntAiuto")
            Me.dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order, types and lengths here define the table layout. Setting a string
        ''' longer than bridator MaxLength raises an exception instead of truncating the value.
        ''' </summary>
        Private Sub InitClass()
            ' For example, FLAG has a MaxLength of 1, so assigning "AB" is refused while a single
            ' character such as "S" is stored. Adding, removing or reordering columns here changes
            ' the layout every caller sees.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is an extended property only, and DataColumn itself ignores it. The
            ' table's actual key is set by the constraint added at the end of this method.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            Me.dcCodRegBase = New System.Data.DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodRegBase.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodRegBase)
            ' Int16 columns have no MaxLength. Their allowed values are checked only in the typed
            ' row setters, so a value written through the plain row indexer bypasses that check.
            Me.dcQuadro = New System.Data.DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuadro)
            Me.dcTipoNorma = New System.Data.DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoNorma)
            Me.dcAnno = New System.Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcNumero = New System.Data.DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNumero.MaxLength = 5
            MyBase.Columns.Add(Me.dcNumero)
            Me.dcArticolo = New System.Data.DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 5
            MyBase.Columns.Add(Me.dcArticolo)
            Me.dcEstensione = New System.Data.DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEstensione)
            Me.dcComma_Num = New System.Data.DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Num.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Num)
            Me.dcComma_Est = New System.Data.DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcComma_Est)
            Me.dcComma_Let = New System.Data.DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcComma_Let.MaxLength = 5
            MyBase.Columns.Add(Me.dcComma_Let)
            Me.dcCodCar = New System.Data.DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCar.MaxLength = 20
            MyBase.Columns.Add(Me.dcCodCar)
            Me.dcCodAtt = New System.Data.DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(Me.dcCodAtt)
            Me.dcSettore = New System.Data.DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSettore)
            Me.dcTipoSIEG = New System.Data.DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoSIEG)
            Me.dcDataIni = New System.Data.DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataIni.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataIni)
            Me.dcDataFin = New System.Data.DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataFin.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataFin)
            Me.dcCodReg = New System.Data.DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodReg.MaxLength = 2
            MyBase.Columns.Add(Me.dcCodReg)
            Me.dcCodCom = New System.Data.DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCom.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodCom)
            Me.dcObbiettivo = New System.Data.DataColumn("Obbiettivo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcObbiettivo)
            Me.dcTipologiaCosti = New System.Data.DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipologiaCosti)
            ' Amounts use Int64 and IntAiuto uses Decimal. None of these columns has a range check
            ' in the row setters.
            Me.dcCostiAgev = New System.Data.DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCostiAgev)
            Me.dcIntAiuto = New System.Data.DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIntAiuto)
            Me.dcImpAiutoSpet = New System.Data.DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpAiutoSpet)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' The first row added gets 1, the next 2, and so on, counting per table instance.
            ' Because the column is not part of the key, the table does not reject repeated values
            ' in it.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' While constraints are enforced, adding a row whose Sys_NumDic is still null throws.
            ' Callers must assign it before Add_760_406Row.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key on these five columns, in
            ' this order. FindByKey depends on that key and on that order. While constraints are
            ' enforced, adding a row whose five-value combination already exists throws.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_406", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached field and is Nothing until InitClass or InitVars
        ''' has bound it. The row properties reach their columns through these accessors.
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

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return Me.dcCodReg
            End Get
        End Property

        Public ReadOnly Property CodComColumn() As DataColumn
            Get
                Return Me.dcCodCom
            End Get
        End Property

        Public ReadOnly Property ObbiettivoColumn() As DataColumn
            Get
                Return Me.dcObbiettivo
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
        ''' Counts every row in the Rows collection, including rows marked Deleted, since Rows.Count
        ''' does not filter them out.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count()
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count-1
        ''' throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_406Row
            Get
                Return CType(Me.Rows(index), _760_406Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies the schema without the rows, and the cloned table's column fields
        ''' start unset. InitVars binds them to the clone's own columns so its row properties work.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_406DataTable = CType(MyBase.Clone(), _760_406DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast always succeeds. The row
        ''' stays detached until it is added, and the auto-increment value is assigned on creation.
        ''' </summary>
        Public Function New_760_406Row() As _760_406Row
            Return CType(Me.NewRow(), _760_406Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted, so no
        ''' pending deletion remains afterwards.
        ''' </summary>
        Public Sub Remove_760_406Row(ByVal row As _760_406Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the column constraints and the primary key while they are enforced. A row
        ''' that belongs to another table, or one already added, is refused.
        ''' </summary>
        Public Sub Add_760_406Row(ByVal row As _760_406Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields the rows as DataRow objects, and each one can be cast to
        ''' _760_406Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this every time it creates a row, including from NewRow and when loading
        ''' data. That is why the casts in Item and New_760_406Row are always valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_406Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which row class to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_406Row)
        End Function

        ''' <summary>
        ''' Looks a row up by bridator primary key, with the arguments in the same order as the key
        ''' columns in InitClass. Returns Nothing when no row has that key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_406Row
            ' Rows.Find needs a primary key. InitClass sets one, while a table built from a schema
            ' has one only if that schema carried the key.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_406Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row of the "760_406" table. Bridator coded Int16 setters refuse values outside their
    ''' allowed list: they show a message box and leave the field unchanged, without raising an
    ''' exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_406Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The owning table, cached in the constructor. Every property reads its column through
        ''' this field.
        ''' </summary>
        Private dt760_406 As _760_406DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once so each property reaches bridator column without
            ' casting Me.Table again.
            Me.dt760_406 = CType(Me.Table, _760_406DataTable)
        End Sub

        ''' <summary>
        ''' Every String property reads with GetFieldString and writes with SetField, passing the
        ''' cell value and the column name. How nulls and empty values are handled is decided in
        ''' those base methods, not here.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.FLAGColumn), Me.dt760_406.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.FLAGColumn), value, Me.dt760_406.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.DatVarColumn), Me.dt760_406.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.DatVarColumn), value, Me.dt760_406.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.OraVarColumn), Me.dt760_406.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.OraVarColumn), value, Me.dt760_406.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.FlagEditColumn), Me.dt760_406.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.FlagEditColumn), value, Me.dt760_406.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.ChiavePadreDicColumn), Me.dt760_406.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.ChiavePadreDicColumn), value, Me.dt760_406.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.ChiavePadreCustomColumn), Me.dt760_406.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.ChiavePadreCustomColumn), value, Me.dt760_406.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.ChiaveCustomColumn), Me.dt760_406.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.ChiaveCustomColumn), value, Me.dt760_406.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.ChiaveMovColumn), Me.dt760_406.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.ChiaveMovColumn), value, Me.dt760_406.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodRegBase() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.CodRegBaseColumn), Me.dt760_406.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.CodRegBaseColumn), value, Me.dt760_406.CodRegBaseColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Int16 getters use GetFieldShort, which receives the raw cell value just as the
        ''' string getters do.
        ''' </summary>
        Public Property Quadro() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.QuadroColumn), Me.dt760_406.QuadroColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The test searches for the value's decimal text inside the pipe-separated list.
                ' For example, 26 gives "26", which does not occur in the text, so a message box
                ' appears and the stored value is kept. The caller gets no exception and can only
                ' detect the refusal by reading the value back.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.QuadroColumn), value, Me.dt760_406.QuadroColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoNorma() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.TipoNormaColumn), Me.dt760_406.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' For example, 4 is refused here because "4" does not occur in "0|1|2|3|5", while
                ' 5 is accepted and stored.
                If Not ("0|1|2|3|5".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.TipoNormaColumn), value, Me.dt760_406.TipoNormaColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.AnnoColumn), Me.dt760_406.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.AnnoColumn), value, Me.dt760_406.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Numero() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.NumeroColumn), Me.dt760_406.NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.NumeroColumn), value, Me.dt760_406.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.ArticoloColumn), Me.dt760_406.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.ArticoloColumn), value, Me.dt760_406.ArticoloColumn.ColumnName)
            End Set
        End Property

        Public Property Estensione() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.EstensioneColumn), Me.dt760_406.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' For example, 31 is accepted because "31" occurs at the end of the list, and 40
                ' is refused with a message box, leaving the field unchanged.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.EstensioneColumn), value, Me.dt760_406.EstensioneColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Comma_Num() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.Comma_NumColumn), Me.dt760_406.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.Comma_NumColumn), value, Me.dt760_406.Comma_NumColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Est() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.Comma_EstColumn), Me.dt760_406.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Uses the same list as Estensione, so the two columns accept the same values.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.Comma_EstColumn), value, Me.dt760_406.Comma_EstColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Comma_Let() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.Comma_LetColumn), Me.dt760_406.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.Comma_LetColumn), value, Me.dt760_406.Comma_LetColumn.ColumnName)
            End Set
        End Property

        Public Property CodCar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.CodCarColumn), Me.dt760_406.CodCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.CodCarColumn), value, Me.dt760_406.CodCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.CodAttColumn), Me.dt760_406.CodAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.CodAttColumn), value, Me.dt760_406.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property Settore() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.SettoreColumn), Me.dt760_406.SettoreColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' For example, 6 is refused because "6" does not occur in "0|1|2|3|4|5".
                If Not ("0|1|2|3|4|5".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.SettoreColumn), value, Me.dt760_406.SettoreColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoSIEG() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.TipoSIEGColumn), Me.dt760_406.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' For example, 13 is accepted because it ends the list, and 14 is refused because
                ' "14" does not occur in the text.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.TipoSIEGColumn), value, Me.dt760_406.TipoSIEGColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DataIni() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.DataIniColumn), Me.dt760_406.DataIniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.DataIniColumn), value, Me.dt760_406.DataIniColumn.ColumnName)
            End Set
        End Property

        Public Property DataFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.DataFinColumn), Me.dt760_406.DataFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.DataFinColumn), value, Me.dt760_406.DataFinColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.CodRegColumn), Me.dt760_406.CodRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.CodRegColumn), value, Me.dt760_406.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.CodComColumn), Me.dt760_406.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.CodComColumn), value, Me.dt760_406.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property Obbiettivo() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.ObbiettivoColumn), Me.dt760_406.ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' For example, 4 is accepted and 5 is refused, since "5" does not occur in
                ' "0|1|2|3|4".
                If Not ("0|1|2|3|4".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.ObbiettivoColumn), value, Me.dt760_406.ObbiettivoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipologiaCosti() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_406.TipologiaCostiColumn), Me.dt760_406.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' For example, 31 is accepted because it is the last entry, while 25 is refused
                ' because "25" does not occur anywhere in the text.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_406", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_406.TipologiaCostiColumn), value, Me.dt760_406.TipologiaCostiColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False to GetFieldlong, and the overload below
        ''' lets the caller choose that flag. The setter stores the value without any range check.
        ''' </summary>
        Public Property CostiAgev() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_406.CostiAgevColumn), Me.dt760_406.CostiAgevColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_406.CostiAgevColumn), value, Me.dt760_406.CostiAgevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as CostiAgev and only forwards bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_406.CostiAgevColumn), Me.dt760_406.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Works like CostiAgev but with Decimal values, passing False to GetFieldDec by default.
        ''' </summary>
        Public Property IntAiuto() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_406.IntAiutoColumn), Me.dt760_406.IntAiutoColumn.ColumnName, False)
            End Get

            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dt760_406.IntAiutoColumn), value, Me.dt760_406.IntAiutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as IntAiuto and forwards bolNegative to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_406.IntAiutoColumn), Me.dt760_406.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False to GetFieldlong, and the overload below
        ''' exposes that flag.
        ''' </summary>
        Public Property ImpAiutoSpet() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_406.ImpAiutoSpetColumn), Me.dt760_406.ImpAiutoSpetColumn.ColumnName, False)
            End Get

            Set(ByVal value As Int64)
                Me.SetField(Me(Me.dt760_406.ImpAiutoSpetColumn), value, Me.dt760_406.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same cell as ImpAiutoSpet and only forwards bolNegative.
        ''' </summary>
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_406.ImpAiutoSpetColumn), Me.dt760_406.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the last of the five key columns. Changing it on an added row is checked
        ''' against the primary key while constraints are enforced.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_406.Sys_NumArcColumn), Me.dt760_406.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_406.Sys_NumArcColumn), value, Me.dt760_406.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter overwrites the value the auto-increment assigned. Because the column is
        ''' outside the key, the table accepts duplicate values.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_406.Sys_IdentityColumn), Me.dt760_406.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_406.Sys_IdentityColumn), value, Me.dt760_406.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, because the column does not allow nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_406.Sys_NumDicColumn), Me.dt760_406.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                Me.SetField(Me(Me.dt760_406.Sys_NumDicColumn), value, Me.dt760_406.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
