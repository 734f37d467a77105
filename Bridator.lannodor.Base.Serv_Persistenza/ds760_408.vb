''' <summary>
''' Typed DataSet holding the single table "760_408". Bridator field and column caches must be rebuilt
''' through InitVars whenever the table is replaced: after deserialization and after Clone.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_408 : Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Holds the typed table found in Tables under the name "760_408". It is Nothing when a
    ''' deserialized schema has no table of that name, and then the _760_408 property also returns
    ''' Nothing.
    ''' </summary>
    Private dt760_408 As _760_408DataTable

    ''' <summary>
    ''' The fresh instance builds the table and all bridator columns in code rather than from a schema.
    ''' </summary>
    Sub New()
        InitClass()
    End Sub

    'A protected sub new is required for serialization
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when there is no "XmlSchema"
        ' entry at all. The Nothing test below therefore covers only an entry that was stored as
        ' null, which falls back to building the table in code.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' Reading the schema into a scratch DataSet produces tables, columns and constraints
            ' but no rows. The rows are loaded later by GetSerializationData, once this instance
            ' has a matching structure.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added only when the schema names "760_408". Any other tables in
            ' the schema still arrive through the Merge below, but as plain DataTables that have
            ' no typed wrapper.
            If Not (ds.Tables("760_408") Is Nothing) Then
                ' The table constructor uses only the name of the schema table, so the typed table
                ' starts with no columns. Its columns are added when the Merge two lines down
                ' matches this table by name and adds the missing schema.
                Me.Tables.Add(New _760_408DataTable(ds.Tables("760_408")))

            End If

            ' The name and constraint setting are copied before the Merge, so the merged schema
            ' lands in a DataSet that is already configured like the serialized one.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, every column and table in
            ' the schema that is missing here is added. This is how the typed table, created empty
            ' above, gets its column definitions.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after the Merge. Before it, the typed table has no columns, and
            ' every cached column field would be set to Nothing.
            InitVars()
        Else
            ' Without a schema, the structure built in code stands in for the serialized one, so
            ' GetSerializationData still has a table to fill.
            InitClass()
        End If

        ' Row data is read only after either branch has put the table structure in place. Both
        ' paths end here, so the data always loads into the typed table.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the DataSet field and then the table's column fields by name. The order matters: the
    ''' table reference must be refreshed before its own InitVars can run.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of a missing table gives Nothing. A table named "760_408" that is not a
        ' _760_408DataTable makes this cast throw InvalidCastException.
        dt760_408 = CType(Me.Tables("760_408"), _760_408DataTable)
        If Not (dt760_408 Is Nothing) Then
            dt760_408.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used by the parameterless constructor, and by the deserializing constructor when no schema
    ''' string was stored. With EnforceConstraints True, the table's primary key and null rules are
    ''' checked on every add and change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_408"
        Me.EnforceConstraints = True
        dt760_408 = New _760_408DataTable()
        Me.Tables.Add(dt760_408)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-level serialization. The table
    ''' structure travels instead in the "XmlSchema" entry that the deserializing constructor reads
    ''' back.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are kept out of property-level serialization for the same reason as Tables. This
    ''' DataSet defines no relations of its own in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type, for example GetType(_760_408DataTable) returns the
    ''' typed table. Type equality is exact, so a derived table type does not match a request for
    ''' its base type.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim Tabella As System.Data.DataTable

        For Each Tabella In Me.Tables
            ' A table whose type equals objtype is cast to DataTableBase. If objtype does not
            ' derive from DataTableBase, the cast throws instead of returning Nothing.
            If Equals(Tabella.GetType, objtype) Then
                Return CType(Tabella, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        ' Reached when no table in the collection has the requested type, including when the
        ' collection is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. It is only current after InitClass,
    ''' the deserializing constructor or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_408() As _760_408DataTable
        Get
            Return dt760_408
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone produces a new instance of the same runtime type that carries the
        ' structure but no rows, so the cast to ds760_408 holds.
        Dim cln As ds760_408 = CType(MyBase.Clone(), ds760_408)
        ' Without this call, the clone's field would not point at the table in the clone's own
        ' collection.
        cln.InitVars()
        Return cln
    End Function

#Region " POCState "

#Region " TableClasses "

    ''' <summary>
    '''Represents the strongly named DataTable class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
     Public Class _760_408DataTable : Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase : Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field caches each column. InitClass sets them when the table is built in code, and
        ''' InitVars sets them by name after a schema merge or a clone. Every row property and every
        ''' ...Column property reads these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveFiglioCustom As DataColumn
        Private dcChiaveFiglioMov As DataColumn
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
        ''' Used when the table is built in code. The name "760_408" must match the name that
        ''' ds760_408 and GetTabellaByType's callers use to look the table up in Tables.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_408")
            ' Builds the columns and the primary key before the data-source settings below are
            ' applied.
            InitClass()
            '*** Setting Origine Dati ***
            Me.NomeDatabase = "BNSTUDIO-2023"
            ' These settings match those in the other constructor, so a table rebuilt from a
            ' schema carries the same values as one built in code. Change both constructors
            ' together.
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            '*** Setting Ordine di Tabella ***
            Me.OrdineAggiornamento = 0
            '*** Setting Programma ***
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Used during deserialization. Only the name of the passed table is taken, and InitClass
        ''' is not called, because the columns come from the schema merge that follows.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Reusing the schema table's name is what lets the later Merge match this table and
            ' add the schema columns to it.
            MyBase.New(table.TableName)
            '*** Setting Origine Dati ***
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            '*** Setting Ordine di Tabella ***
            Me.OrdineAggiornamento = 0
            '*** Setting Programma ***
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The DataColumnCollection name indexer returns Nothing for an unknown name. A renamed
        ''' column in InitClass or in the schema therefore leaves bridator field Nothing, and the first
        ''' access through the matching row property fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveFiglioCustom = MyBase.Columns("ChiaveFiglioCustom")
            dcChiaveFiglioMov = MyBase.Columns("ChiaveFiglioMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCodRegBase = MyBase.Columns("CodRegBase")
            dcQuadro = MyBase.Columns("Quadro")
            dcTipoNorma = MyBase.Columns("TipoNorma")
            dcAnno = MyBase.Columns("Anno")
            dcNumero = MyBase.Columns("Numero")
            dcArticolo = MyBase.Columns("Articolo")
            dcEstensione = MyBase.Columns("Estensione")
            dcComma_Num = MyBase.Columns("Comma_Num")
            dcComma_Est = MyBase.Columns("Comma_Est")
            dcComma_Let = MyBase.Columns("Comma_Let")
            dcCodCar = MyBase.Columns("CodCar")
            dcCodAtt = MyBase.Columns("CodAtt")
            dcSettore = MyBase.Columns("Settore")
            dcTipoSIEG = MyBase.Columns("TipoSIEG")
            dcDataIni = MyBase.Columns("DataIni")
            dcDataFin = MyBase.Columns("DataFin")
            dcCodReg = MyBase.Columns("CodReg")
            dcCodCom = MyBase.Columns("CodCom")
            dcObbiettivo = MyBase.Columns("Obbiettivo")
            dcTipologiaCosti = MyBase.Columns("TipologiaCosti")
            dcCostiAgev = MyBase.Columns("CostiAgev")
            dcIntAiuto = MyBase.Columns("IntAiuto")
            dcImpAiutoSpet = MyBase.Columns("ImpAiutoSpet")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds 36 columns in this order, followed by the composite primary key. The order here
        ''' sets the ordinal positions, so ItemArray and index-based access follow this sequence.
        ''' </summary>
        Private Sub InitClass()
            ' No expression is set, and MappingType.Element writes the column as an XML element
            ' when the DataSet is written or serialized as XML.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Storing a longer string than MaxLength throws in ADO.NET. For example, "AB" in FLAG
            ' fails, and a seven-character DatVar fails against bridator limit of 6.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)


            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)


            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)


            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)


            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is only metadata on the column. Key lookup and uniqueness come from
            ' the constraint added at the end of InitClass.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveFiglioCustom = New DataColumn("ChiaveFiglioCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveFiglioCustom.MaxLength = 3
            dcChiaveFiglioCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveFiglioCustom)

            dcChiaveFiglioMov = New DataColumn("ChiaveFiglioMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveFiglioMov.MaxLength = 4
            dcChiaveFiglioMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveFiglioMov)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)


            dcCodRegBase = New DataColumn("CodRegBase", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodRegBase.MaxLength = 2
            MyBase.Columns.Add(dcCodRegBase)


            ' MaxLength applies only to string columns, so the Short columns have no length limit
            ' here. Their row setters filter values against a fixed list instead.
            dcQuadro = New DataColumn("Quadro", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcQuadro)


            dcTipoNorma = New DataColumn("TipoNorma", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoNorma)


            dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)


            dcNumero = New DataColumn("Numero", GetType(String), Nothing, System.Data.MappingType.Element)
            dcNumero.MaxLength = 5
            MyBase.Columns.Add(dcNumero)


            dcArticolo = New DataColumn("Articolo", GetType(String), Nothing, System.Data.MappingType.Element)
            dcArticolo.MaxLength = 5
            MyBase.Columns.Add(dcArticolo)


            dcEstensione = New DataColumn("Estensione", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEstensione)


            dcComma_Num = New DataColumn("Comma_Num", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComma_Num.MaxLength = 5
            MyBase.Columns.Add(dcComma_Num)


            dcComma_Est = New DataColumn("Comma_Est", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcComma_Est)


            dcComma_Let = New DataColumn("Comma_Let", GetType(String), Nothing, System.Data.MappingType.Element)
            dcComma_Let.MaxLength = 5
            MyBase.Columns.Add(dcComma_Let)


            dcCodCar = New DataColumn("CodCar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCar.MaxLength = 20
            MyBase.Columns.Add(dcCodCar)


            dcCodAtt = New DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            MyBase.Columns.Add(dcCodAtt)


            dcSettore = New DataColumn("Settore", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSettore)


            dcTipoSIEG = New DataColumn("TipoSIEG", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipoSIEG)


            ' Both date columns hold text of up to 8 characters, not DateTime values. Sorting,
            ' filtering and comparing on them is done as strings.
            dcDataIni = New DataColumn("DataIni", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            MyBase.Columns.Add(dcDataIni)


            dcDataFin = New DataColumn("DataFin", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            MyBase.Columns.Add(dcDataFin)


            dcCodReg = New DataColumn("CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            MyBase.Columns.Add(dcCodReg)


            dcCodCom = New DataColumn("CodCom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            MyBase.Columns.Add(dcCodCom)


            dcObbiettivo = New DataColumn("Obbiettivo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcObbiettivo)


            dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipologiaCosti)


            ' CostiAgev and ImpAiutoSpet are Long, while IntAiuto is Decimal. Each has a getter
            ' overload that takes an extra Boolean and passes it on to the base reader.
            dcCostiAgev = New DataColumn("CostiAgev", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCostiAgev)


            dcIntAiuto = New DataColumn("IntAiuto", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIntAiuto)


            dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpAiutoSpet)


            ' Sys_NumArc is the seventh part of the composite key, so besides its three-character
            ' limit it cannot hold a null once the key is set.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)


            ' Sys_Identity is not part of the key, and no constraint makes it unique. Its
            ' autoincrement gives new rows 1, 2, 3 and so on, but an explicit assignment can still
            ' duplicate a value.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)


            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has neither a default nor an autoincrement. A row whose Sys_NumDic is
            ' still null is rejected with NoNullAllowedException when it is added.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes this unique constraint the table's primary key, which also sets
            ' AllowDBNull False on all seven columns. Two rows with the same seven values make the
            ' second Add throw ConstraintException. The column order must match the argument order
            ' of FindByKey.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_408", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveFiglioCustom, dcChiaveFiglioMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub 'InitClass

        ''' <summary>
        ''' Each ...Column property returns the cached field. It is Nothing until InitClass or
        ''' InitVars has bound it.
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

        Public ReadOnly Property ChiaveFiglioCustomColumn() As DataColumn
            Get
                Return dcChiaveFiglioCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveFiglioMovColumn() As DataColumn
            Get
                Return dcChiaveFiglioMov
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

        Public ReadOnly Property CodRegColumn() As DataColumn
            Get
                Return dcCodReg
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
        ''' Counts every row in the collection, including rows that are marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the underlying collection directly, so an index outside 0 to Count - 1 throws.
        ''' The cast holds because NewRowFromBuilder makes every row a _760_408Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_408Row
            Get
                Return CType(Rows(index), _760_408Row)
            End Get
        End Property


        ''' <summary>
        ''' The base Clone copies only the structure, without rows. InitVars then points the clone's
        ''' column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_408DataTable = CType(MyBase.Clone(), _760_408DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The new row is detached. Bridator key columns, Sys_NumDic and the non-null key parts must be
        ''' set before Add_760_408Row.
        ''' </summary>
        Public Function New_760_408Row() As _760_408Row
            ' NewRow runs NewRowFromBuilder, so the result is a _760_408Row. The autoincrement
            ' Sys_Identity value is drawn at this point, even if the row is never added.
            Return CType(NewRow(), _760_408Row)
        End Function

        Public Sub Remove_760_408Row(ByVal row As _760_408Row)
            ' Rows.Remove takes the row out of the collection without marking it Deleted. A
            ' removed row therefore never shows up as a deletion in GetChanges, whereas row.Delete
            ' would.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_408Row(ByVal row As _760_408Row)
            ' Adding checks the primary key and the non-null columns while EnforceConstraints is
            ' True. A row that already belongs to another table is rejected with an exception.
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the rows as plain objects, so callers cast each item to _760_408Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function


        ''' <summary>
        ''' ADO.NET calls this for every row it creates, whether through NewRow, a load or a merge.
        ''' This is what keeps each row typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_408Row(builder)
        End Function


        ''' <summary>
        ''' Tells ADO.NET which row type to use when it builds row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_408Row)
        End Function
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveFiglioCustom As String, ByVal ChiaveFiglioMov As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_408Row
            ' Rows.Find needs the primary key set up in InitClass, with the values in the key's
            ' column order. For example, seven values that match an existing row return that row,
            ' and any mismatch returns Nothing.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveFiglioCustom, ChiaveFiglioMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_408Row)
        End Function

    End Class


    ''' <summary>
    '''Represents strongly named DataRow class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_408Row : Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' The owning table is cached once, at construction. Every property reaches its column
        ''' through this cache and the table's column fields.
        ''' </summary>
        Private dt760_408 As _760_408DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is set here. The
            ' cast holds because only _760_408DataTable creates this row type.
            dt760_408 = CType(Me.Table, _760_408DataTable)
        End Sub

        '*** Properties ***
        Public Property FLAG() As System.String
            Get
                ' Each getter passes the column's current value and its name to a type-specific
                ' reader in the base class. Each setter passes the current value, the new value
                ' and the name to SetField.
                Return GetFieldString(Me(dt760_408.FLAGColumn), dt760_408.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.FLAGColumn), Value, dt760_408.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_408.DatVarColumn), dt760_408.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.DatVarColumn), Value, dt760_408.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_408.OraVarColumn), dt760_408.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.OraVarColumn), Value, dt760_408.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_408.FlagEditColumn), dt760_408.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.FlagEditColumn), Value, dt760_408.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ChiavePadreDicColumn), dt760_408.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ChiavePadreDicColumn), Value, dt760_408.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ChiavePadreCustomColumn), dt760_408.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ChiavePadreCustomColumn), Value, dt760_408.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveFiglioCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ChiaveFiglioCustomColumn), dt760_408.ChiaveFiglioCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ChiaveFiglioCustomColumn), Value, dt760_408.ChiaveFiglioCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveFiglioMov() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ChiaveFiglioMovColumn), dt760_408.ChiaveFiglioMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ChiaveFiglioMovColumn), Value, dt760_408.ChiaveFiglioMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ChiaveCustomColumn), dt760_408.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ChiaveCustomColumn), Value, dt760_408.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ChiaveMovColumn), dt760_408.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ChiaveMovColumn), Value, dt760_408.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodRegBase() As System.String
            Get
                Return GetFieldString(Me(dt760_408.CodRegBaseColumn), dt760_408.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.CodRegBaseColumn), Value, dt760_408.CodRegBaseColumn.ColumnName)
            End Set
        End Property

        Public Property Quadro() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.QuadroColumn), dt760_408.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' This is a substring test on the text of the value, not a list lookup. It accepts
                ' only listed codes because every digit run inside a listed number is itself
                ' listed. For example, 26 is refused, and so is -1 because of the "-". Adding a
                ' multi-digit code to a list would also let bridator digit pieces through: adding 47
                ' would admit 7 as well.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25".Contains(Value.ToString) Then
                    ' A rejected value shows a message box and leaves the property without
                    ' changing the field or raising an exception. A caller can detect the
                    ' rejection only by reading the value back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.QuadroColumn), Value, dt760_408.QuadroColumn.ColumnName)
            End Set
        End Property

        Public Property TipoNorma() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.TipoNormaColumn), dt760_408.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' The same substring test as Quadro, so 4 is refused because "4" does not occur in
                ' the list, while 5 is accepted.
                If Not "0|1|2|3|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.TipoNormaColumn), Value, dt760_408.TipoNormaColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As System.String
            Get
                Return GetFieldString(Me(dt760_408.AnnoColumn), dt760_408.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.AnnoColumn), Value, dt760_408.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Numero() As System.String
            Get
                Return GetFieldString(Me(dt760_408.NumeroColumn), dt760_408.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.NumeroColumn), Value, dt760_408.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As System.String
            Get
                Return GetFieldString(Me(dt760_408.ArticoloColumn), dt760_408.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.ArticoloColumn), Value, dt760_408.ArticoloColumn.ColumnName)
            End Set
        End Property

        Public Property Estensione() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.EstensioneColumn), dt760_408.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 31. For example, 32 is refused because "32" appears nowhere in the
                ' text, while 3 is accepted on its own.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.EstensioneColumn), Value, dt760_408.EstensioneColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Num() As System.String
            Get
                Return GetFieldString(Me(dt760_408.Comma_NumColumn), dt760_408.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.Comma_NumColumn), Value, dt760_408.Comma_NumColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Est() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.Comma_EstColumn), dt760_408.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Uses the same 0 to 31 list as Estensione, and rejects values with the same
                ' message box and exit.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.Comma_EstColumn), Value, dt760_408.Comma_EstColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Let() As System.String
            Get
                Return GetFieldString(Me(dt760_408.Comma_LetColumn), dt760_408.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.Comma_LetColumn), Value, dt760_408.Comma_LetColumn.ColumnName)
            End Set
        End Property

        Public Property CodCar() As System.String
            Get
                Return GetFieldString(Me(dt760_408.CodCarColumn), dt760_408.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.CodCarColumn), Value, dt760_408.CodCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodAtt() As System.String
            Get
                Return GetFieldString(Me(dt760_408.CodAttColumn), dt760_408.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.CodAttColumn), Value, dt760_408.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property Settore() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.SettoreColumn), dt760_408.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 5. For example, 6 is refused, and so is 10, because "10" does not
                ' occur in this shorter list.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.SettoreColumn), Value, dt760_408.SettoreColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSIEG() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.TipoSIEGColumn), dt760_408.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 13. For example, 14 is refused, while 1 and 13 both pass.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.TipoSIEGColumn), Value, dt760_408.TipoSIEGColumn.ColumnName)
            End Set
        End Property

        Public Property DataIni() As System.String
            Get
                Return GetFieldString(Me(dt760_408.DataIniColumn), dt760_408.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.DataIniColumn), Value, dt760_408.DataIniColumn.ColumnName)
            End Set
        End Property

        Public Property DataFin() As System.String
            Get
                Return GetFieldString(Me(dt760_408.DataFinColumn), dt760_408.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.DataFinColumn), Value, dt760_408.DataFinColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As System.String
            Get
                Return GetFieldString(Me(dt760_408.CodRegColumn), dt760_408.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.CodRegColumn), Value, dt760_408.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As System.String
            Get
                Return GetFieldString(Me(dt760_408.CodComColumn), dt760_408.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                Me.SetField(Of System.String)(Me(dt760_408.CodComColumn), Value, dt760_408.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property Obbiettivo() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.ObbiettivoColumn), dt760_408.ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 4. For example, 5 is refused.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.ObbiettivoColumn), Value, dt760_408.ObbiettivoColumn.ColumnName)
            End Set
        End Property

        Public Property TipologiaCosti() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_408.TipologiaCostiColumn), dt760_408.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Accepts 0 to 20 and 31. For example, 21 to 30 are all refused because none of
                ' them occurs in the text, and 31 passes.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_408", Value.ToString))
                    Exit Property
                End If
                Me.SetField(Of System.Int16)(Me(dt760_408.TipologiaCostiColumn), Value, dt760_408.TipologiaCostiColumn.ColumnName)
            End Set
        End Property

        Public Property CostiAgev() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_408.CostiAgevColumn), dt760_408.CostiAgevColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_408.CostiAgevColumn), Value, dt760_408.CostiAgevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload adds one Boolean that is passed on to GetFieldlong. Reading CostiAgev
        ''' without an argument uses the read-write property above.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_408.CostiAgevColumn), dt760_408.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntAiuto() As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_408.IntAiutoColumn), dt760_408.IntAiutoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Decimal)
                Me.SetField(Of System.Decimal)(Me(dt760_408.IntAiutoColumn), Value, dt760_408.IntAiutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Decimal overload works like the CostiAgev one, passing the Boolean on to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(Me(dt760_408.IntAiutoColumn), dt760_408.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpAiutoSpet() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_408.ImpAiutoSpetColumn), dt760_408.ImpAiutoSpetColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int64)
                Me.SetField(Of System.Int64)(Me(dt760_408.ImpAiutoSpetColumn), Value, dt760_408.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes the Boolean on to GetFieldlong, like the CostiAgev overload.
        ''' </summary>
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(Me(dt760_408.ImpAiutoSpetColumn), dt760_408.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_408.Sys_NumArcColumn), dt760_408.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Sys_NumArc is a key column. On a row already in the table, a change that
                ' collides with another row's key throws ConstraintException at once, because
                ' EnforceConstraints is True.
                Me.SetField(Of System.String)(Me(dt760_408.Sys_NumArcColumn), Value, dt760_408.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_408.Sys_IdentityColumn), dt760_408.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' An assignment here replaces the autoincrement value. Since Sys_Identity has no
                ' unique constraint, a duplicate is not rejected.
                Me.SetField(Of System.Int32)(Me(dt760_408.Sys_IdentityColumn), Value, dt760_408.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_408.Sys_NumDicColumn), dt760_408.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Sys_NumDic does not allow nulls, so it needs a value from this setter before the
                ' row can be added.
                Me.SetField(Of System.Int32)(Me(dt760_408.Sys_NumDicColumn), Value, dt760_408.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

#End Region

End Class
