'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_236
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' The dataset's one typed table. InitClass sets it for a new instance, and InitVars sets it
    ''' again after deserialization or Clone. If the schema has no table named "760_236", it stays
    ''' Nothing, and so does the _760_236 property.
    ''' </summary>
    Private dt760_236 As _760_236DataTable

#Region "Costruttore"
    ''' <summary>
    ''' Builds the schema in code. MyBase.New runs first, then InitClass creates the typed table
    ''' with its columns and unique constraint and adds it to Tables. The deserialization
    ''' constructor does the same when no schema string is present.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialized data. If an XML schema string is present, it is parsed
    ''' into a scratch DataSet. The "760_236" table is wrapped in the typed class, and the dataset
    ''' name and constraint flag are copied. Merge then supplies the columns, and InitVars binds the
    ''' typed fields to them. Without a schema, the structure is built by InitClass instead. Either
    ''' way, the row data is read only after the table exists.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when no "XmlSchema" entry exists. So the Else branch
        ' is reached only when the entry exists and holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType([String])), String)
        If (Not (strSchema) Is Nothing) Then
            ' This DataSet only parses the schema text. It holds no rows, so the Merge below
            ' carries structure and no data.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed wrapper is created only for the table with this exact name. Merge below
            ' adds any other tables in the schema as ordinary tables.
            If Not (ds.Tables("760_236") Is Nothing) Then
                ' This table constructor copies only the name from the schema table and does not
                ' call InitClass. Bridator columns come from the Merge below.
                Me.Tables.Add(New _760_236DataTable(ds.Tables("760_236")))
            End If
            ' The name and EnforceConstraints come from the stream, not from InitClass. A dataset
            ' serialized with constraints turned off comes back with them still off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False, and MissingSchemaAction.Add adds every column and
            ' constraint that the empty typed table lacks. This is the only step that gives that
            ' table its columns on this path.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it the table has no columns, so every column field
            ' would be bound to Nothing.
            Me.InitVars()
        Else
            ' The schema entry exists but is empty, so the table is built in code exactly as in
            ' the default constructor.
            Me.InitClass()
        End If
        ' Runs last, once the table and bridator column fields exist, because it reads the serialized
        ' data into them.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Finds the table by name and casts it to the typed class. A table named "760_236" of a plain
    ''' DataTable type would make CType throw InvalidCastException. If the table is missing, the
    ''' field stays Nothing and column binding is skipped. Both the deserialization constructor and
    ''' Clone depend on this step.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_236 = CType(Me.Tables("760_236"), _760_236DataTable)
        If (Not Me.dt760_236 Is Nothing) Then
            Me.dt760_236.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is set to True, so the Uqc760_236 key is checked whenever a row is added
    ''' or a key value changes. A duplicate fails at that moment, not at some later validation.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_236"
        Me.EnforceConstraints = True

        ' The parameterless table constructor already creates every column and the constraint, so
        ' no separate InitVars call is needed here.
        Me.dt760_236 = New _760_236DataTable()
        Me.Tables.Add(Me.dt760_236)

    End Sub
#End Region

    ''' <summary>
    ''' Returns False so the DataSet does not serialize the Tables collection as a property. The
    ''' table is rebuilt by InitClass or from the schema string in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        'Prevent DataSet from serializing Tables collection   
        Return False
    End Function

    ''' <summary>
    ''' Returns False so the Relations collection is not serialized as a property either. This
    ''' dataset defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        'Prevent DataSet from serializing Relations collection   
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly.
    ''' A table of a derived type does not match. Returns Nothing if no table matches or the
    ''' collection is empty.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' The DataTable is narrowed to DataTableBase on return. If objtype does not derive
                ' from it, a found match fails here with an invalid cast.
                Return dt
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the table bound by InitClass or InitVars. It is Nothing only when a deserialized
    ''' schema had no "760_236" table.
    ''' </summary>
    Public ReadOnly Property _760_236() As _760_236DataTable
        Get
            Return Me.dt760_236
        End Get
    End Property
    ''' <summary>
    ''' DataSet.Clone copies the structure into a new instance of the same runtime type, which is
    ''' why the cast holds. The copy's typed field is still unset until InitVars binds it to the
    ''' copy's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_236 = CType(MyBase.Clone, ds760_236)
        cln.InitVars()
        Return cln
    End Function

    #Region "tabella 760_236"
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_236DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields. InitClass creates them, and InitVars looks them up by name. Every
        ''' ...Column property and every row property reads the columns through these fields, so all
        ''' of them must be bound before rows are used.
        ''' </summary>
        Private dcFLAG As Global.System.Data.DataColumn
        Private dcDatVar As Global.System.Data.DataColumn
        Private dcOraVar As Global.System.Data.DataColumn
        Private dcFlagEdit As Global.System.Data.DataColumn
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        Private dcChiaveCustom As Global.System.Data.DataColumn
        Private dcCalcolo As Global.System.Data.DataColumn
        Private dcCodEst As Global.System.Data.DataColumn
        Private dcAnno As Global.System.Data.DataColumn
        Private dcReddEst As Global.System.Data.DataColumn
        Private dcImpEst As Global.System.Data.DataColumn
        Private dcReddComp As Global.System.Data.DataColumn
        Private dcImpLorda As Global.System.Data.DataColumn
        Private dcImpNetta As Global.System.Data.DataColumn
        Private dcCrePrec As Global.System.Data.DataColumn
        Private dcDiCuiEst As Global.System.Data.DataColumn
        Private dcQuoImpLorda As Global.System.Data.DataColumn
        Private dcCreImpGiaUti As Global.System.Data.DataColumn
        Private dcDifferenza As Global.System.Data.DataColumn
        Private dcImpEstLim As Global.System.Data.DataColumn
        Private dcImpEstArt165 As Global.System.Data.DataColumn
        Private dcImpEstMan As Global.System.Data.DataColumn
        Private dcAliquota As Global.System.Data.DataColumn
        Private dcImpEstIta As Global.System.Data.DataColumn
        Private dcCreInd As Global.System.Data.DataColumn
        Private dcSys_NumArc As Global.System.Data.DataColumn
        Private dcSys_Identity As Global.System.Data.DataColumn
        Private dcSys_NumDic As Global.System.Data.DataColumn

        ''' <summary>
        ''' Table constructor for code-built instances. The base constructor receives the table
        ''' name, InitClass adds the columns and constraint, and then the base-class settings are
        ''' assigned. These settings match those of the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_236")
            Me.InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used when the dataset is rebuilt from a schema. It assigns the same NomeDatabase,
        ''' YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs values as the parameterless
        ''' constructor, so both paths give the table the same settings.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)


            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        Friend Sub InitVars()
            ' Fields are bound by column name. A name missing from the table leaves bridator field
            ' Nothing, and the matching row property fails when it is used.
            Me.dcFLAG = MyBase.Columns("FLAG")
            ' The dataset's InitVars and this table's Clone both call this method after the
            ' columns were created elsewhere. It only binds fields and never adds a missing
            ' column.
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodEst = MyBase.Columns("CodEst")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcReddEst = MyBase.Columns("ReddEst")
            Me.dcImpEst = MyBase.Columns("ImpEst")
            Me.dcReddComp = MyBase.Columns("ReddComp")
            Me.dcImpLorda = MyBase.Columns("ImpLorda")
            Me.dcImpNetta = MyBase.Columns("ImpNetta")
            Me.dcCrePrec = MyBase.Columns("CrePrec")
            Me.dcDiCuiEst = MyBase.Columns("DiCuiEst")
            Me.dcQuoImpLorda = MyBase.Columns("QuoImpLorda")
            Me.dcCreImpGiaUti = MyBase.Columns("CreImpGiaUti")
            Me.dcDifferenza = MyBase.Columns("Differenza")
            Me.dcImpEstLim = MyBase.Columns("ImpEstLim")
            Me.dcImpEstArt165 = MyBase.Columns("ImpEstArt165")
            Me.dcImpEstMan = MyBase.Columns("ImpEstMan")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcImpEstIta = MyBase.Columns("ImpEstIta")
            Me.dcCreInd = MyBase.Columns("CreInd")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the 29 columns in the order their fields are declared and adds each one. Then it
        ''' adds a unique constraint over five of them. MaxLength, AllowDBNull and AutoIncrement are
        ''' the only column rules set here.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            ' A string column with a MaxLength rejects longer values when they are stored. For
            ' example, "AB" in FLAG fails with an ArgumentException, while "A" is accepted.
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' "PK" is only an extended property used as a label on the column. The key that
            ' ADO.NET enforces comes from the constraint at the end of this method. Sys_NumArc and
            ' Sys_Identity belong to that key but get no "PK" entry.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Declared as Int16. The Calcolo row setter further limits it to 0 or 1.
            Me.dcCalcolo = New Global.System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodEst = New Global.System.Data.DataColumn("CodEst", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodEst)
            Me.dcAnno = New Global.System.Data.DataColumn("Anno", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            ' All the amount columns are declared as Int64, so fractional amounts cannot be held.
            ' Aliquota is the only Decimal column.
            Me.dcReddEst = New Global.System.Data.DataColumn("ReddEst", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddEst)
            Me.dcImpEst = New Global.System.Data.DataColumn("ImpEst", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEst)
            Me.dcReddComp = New Global.System.Data.DataColumn("ReddComp", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddComp)
            Me.dcImpLorda = New Global.System.Data.DataColumn("ImpLorda", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpLorda)
            Me.dcImpNetta = New Global.System.Data.DataColumn("ImpNetta", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpNetta)
            Me.dcCrePrec = New Global.System.Data.DataColumn("CrePrec", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCrePrec)
            Me.dcDiCuiEst = New Global.System.Data.DataColumn("DiCuiEst", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiCuiEst)
            Me.dcQuoImpLorda = New Global.System.Data.DataColumn("QuoImpLorda", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuoImpLorda)
            Me.dcCreImpGiaUti = New Global.System.Data.DataColumn("CreImpGiaUti", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImpGiaUti)
            Me.dcDifferenza = New Global.System.Data.DataColumn("Differenza", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDifferenza)
            Me.dcImpEstLim = New Global.System.Data.DataColumn("ImpEstLim", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstLim)
            Me.dcImpEstArt165 = New Global.System.Data.DataColumn("ImpEstArt165", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstArt165)
            Me.dcImpEstMan = New Global.System.Data.DataColumn("ImpEstMan", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstMan)
            ' The only Decimal column, read through GetFieldDec and not GetFieldlong.
            Me.dcAliquota = New Global.System.Data.DataColumn("Aliquota", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliquota)
            Me.dcImpEstIta = New Global.System.Data.DataColumn("ImpEstIta", GetType(System.Int64), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstIta)
            ' Declared as Int16. The CreInd row setter limits it to 0, 1 or 2.
            Me.dcCreInd = New Global.System.Data.DataColumn("CreInd", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreInd)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' The table itself numbers Sys_Identity. With seed 1 and step 1, the first new row
            ' gets 1, the next 2, and so on. The column is part of the key, so this counter
            ' normally keeps otherwise equal rows distinct.
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            ' This column has AllowDBNull set to False and no default value. A row whose
            ' Sys_NumDic was never set is rejected with a NoNullAllowedException when added.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The last argument, True, makes these five columns the table's PrimaryKey. ADO.NET
            ' then forbids nulls in all five, and Rows.Find has a key to search. For example, two
            ' rows that share the three Chiave values and Sys_NumArc but differ in Sys_Identity
            ' can coexist. Two rows equal in all five cannot.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Uqc760_236", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The ...Column accessors simply return the bound fields. After a rebinding that could not
        ''' find a name, the accessor returns Nothing.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property ReddEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddEst
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property

        Public ReadOnly Property ReddCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcReddComp
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpLorda
            End Get
        End Property

        Public ReadOnly Property ImpNettaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpNetta
            End Get
        End Property

        Public ReadOnly Property CrePrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCrePrec
            End Get
        End Property

        Public ReadOnly Property DiCuiEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiEst
            End Get
        End Property

        Public ReadOnly Property QuoImpLordaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcQuoImpLorda
            End Get
        End Property

        Public ReadOnly Property CreImpGiaUtiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreImpGiaUti
            End Get
        End Property

        Public ReadOnly Property DifferenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDifferenza
            End Get
        End Property

        Public ReadOnly Property ImpEstLimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpEstLim
            End Get
        End Property

        Public ReadOnly Property ImpEstArt165Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpEstArt165
            End Get
        End Property

        Public ReadOnly Property ImpEstManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpEstMan
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property

        Public ReadOnly Property ImpEstItaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpEstIta
            End Get
        End Property

        Public ReadOnly Property CreIndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCreInd
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Returns Rows.Count, so it counts rows in the Deleted state too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position to the typed class. The cast holds because
        ''' NewRowFromBuilder creates every row. An index outside the range 0 to Count - 1 throws
        ''' from Rows.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_236Row
            Get
                Return CType(Me.Rows(index), _760_236Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure into a new instance of this class. InitVars then
        ''' binds the clone's fields to the clone's own columns, so its accessors do not reach back
        ''' into the original table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_236DataTable = CType(MyBase.Clone, _760_236DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_236Row() As _760_236Row
            ' The new row is detached. It already holds bridator Sys_Identity number but is not stored
            ' until Add_760_236Row.
            Return CType(Me.NewRow, _760_236Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately instead of marking it
        ''' Deleted. No pending deletion is left in the change set.
        ''' </summary>
        Public Sub Remove_760_236Row(ByVal row As _760_236Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add enforces the column rules and the five-column key. A duplicate key raises a
        ''' ConstraintException, and a missing Sys_NumDic raises a NoNullAllowedException. If the
        ''' row is rejected, it is not added.
        ''' </summary>
        Public Sub Add_760_236Row(ByVal row As _760_236Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the rows as Object. For Each over the table gives DataRow instances that can be
        ''' cast to _760_236Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this for every row it creates, including rows loaded by Merge or
        ''' deserialization. That guarantees the casts in Item, New_760_236Row and FindByKey
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_236Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class. DataTable uses it when it creates row arrays, for example
        ''' the results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_236Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the constraint's column order: ChiavePadreDic,
        ''' ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity. Rows.Find matches all five
        ''' and returns Nothing when no row matches, so callers must check the result before using
        ''' it.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_236Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_236Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_236Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Reference to the owning table, cached once in the constructor and used by every property
        ''' to reach the column fields.
        ''' </summary>
        Private dt760_236 As _760_236DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row keeps bridator table so each property can reach the column objects. This only
            ' works while the table's column fields are bound.
            Me.dt760_236 = CType(Me.Table, _760_236DataTable)
        End Sub

        ''' <summary>
        ''' Each property indexes the row by its column object, then passes that value and the
        ''' column name to the base helpers GetFieldString and SetField. The properties add no
        ''' conversion or check of their own, except for Calcolo and CreInd.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.FLAGColumn), Me.dt760_236.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.FLAGColumn), value, Me.dt760_236.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.DatVarColumn), Me.dt760_236.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.DatVarColumn), value, Me.dt760_236.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.OraVarColumn), Me.dt760_236.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.OraVarColumn), value, Me.dt760_236.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.FlagEditColumn), Me.dt760_236.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.FlagEditColumn), value, Me.dt760_236.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the unique key. Changing it on a row already in the table checks the key at
        ''' once, because EnforceConstraints is True, so a clash with another row throws
        ''' immediately.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.ChiavePadreDicColumn), Me.dt760_236.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.ChiavePadreDicColumn), value, Me.dt760_236.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.ChiavePadreCustomColumn), Me.dt760_236.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.ChiavePadreCustomColumn), value, Me.dt760_236.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.ChiaveCustomColumn), Me.dt760_236.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.ChiaveCustomColumn), value, Me.dt760_236.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calcolo is read as a Short through GetFieldShort. Its setter accepts only the values
        ''' listed in its check.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_236.CalcoloColumn), Me.dt760_236.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on the value's text. "0" and "1" pass. A value of 2
                ' gives "2", which does not appear in "0|1", so it is refused. Values written
                ' straight into the column by index or by Merge bypass this check.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_236", value.ToString))
                    ' A rejected value is only reported in a message box. The setter returns
                    ' without storing it, so the field keeps bridator previous value and the caller
                    ' gets no exception.
                    Exit Property
                End If
                SetField(Me(Me.dt760_236.CalcoloColumn), value, Me.dt760_236.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.CodEstColumn), Me.dt760_236.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.CodEstColumn), value, Me.dt760_236.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.AnnoColumn), Me.dt760_236.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.AnnoColumn), value, Me.dt760_236.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ReddEst and the other Int64 amount properties read through GetFieldlong and write
        ''' through SetField.
        ''' </summary>
        Public Property ReddEst() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ReddEstColumn), Me.dt760_236.ReddEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ReddEstColumn), value, Me.dt760_236.ReddEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload that forwards bolNegative to the three-argument GetFieldlong. It
        ''' has no setter, so writes always go through the parameterless property. The same pair
        ''' pattern repeats for every amount column and for Aliquota.
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ReddEstColumn), Me.dt760_236.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstColumn), Me.dt760_236.ImpEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpEstColumn), value, Me.dt760_236.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstColumn), Me.dt760_236.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddComp() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ReddCompColumn), Me.dt760_236.ReddCompColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ReddCompColumn), value, Me.dt760_236.ReddCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ReddCompColumn), Me.dt760_236.ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpLordaColumn), Me.dt760_236.ImpLordaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpLordaColumn), value, Me.dt760_236.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpLordaColumn), Me.dt760_236.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpNetta() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpNettaColumn), Me.dt760_236.ImpNettaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpNettaColumn), value, Me.dt760_236.ImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpNettaColumn), Me.dt760_236.ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrePrec() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.CrePrecColumn), Me.dt760_236.CrePrecColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.CrePrecColumn), value, Me.dt760_236.CrePrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrePrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.CrePrecColumn), Me.dt760_236.CrePrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiCuiEst() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.DiCuiEstColumn), Me.dt760_236.DiCuiEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.DiCuiEstColumn), value, Me.dt760_236.DiCuiEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCuiEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.DiCuiEstColumn), Me.dt760_236.DiCuiEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoImpLorda() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.QuoImpLordaColumn), Me.dt760_236.QuoImpLordaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.QuoImpLordaColumn), value, Me.dt760_236.QuoImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.QuoImpLordaColumn), Me.dt760_236.QuoImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpGiaUti() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.CreImpGiaUtiColumn), Me.dt760_236.CreImpGiaUtiColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.CreImpGiaUtiColumn), value, Me.dt760_236.CreImpGiaUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpGiaUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.CreImpGiaUtiColumn), Me.dt760_236.CreImpGiaUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.DifferenzaColumn), Me.dt760_236.DifferenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.DifferenzaColumn), value, Me.dt760_236.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.DifferenzaColumn), Me.dt760_236.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstLim() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstLimColumn), Me.dt760_236.ImpEstLimColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpEstLimColumn), value, Me.dt760_236.ImpEstLimColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstLim(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstLimColumn), Me.dt760_236.ImpEstLimColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstArt165() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstArt165Column), Me.dt760_236.ImpEstArt165Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpEstArt165Column), value, Me.dt760_236.ImpEstArt165Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstArt165(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstArt165Column), Me.dt760_236.ImpEstArt165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstMan() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstManColumn), Me.dt760_236.ImpEstManColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpEstManColumn), value, Me.dt760_236.ImpEstManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstManColumn), Me.dt760_236.ImpEstManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Aliquota reads through GetFieldDec instead of GetFieldlong, because it is the only
        ''' Decimal column.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_236.AliquotaColumn), Me.dt760_236.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_236.AliquotaColumn), value, Me.dt760_236.AliquotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the Int64 overloads, this one forwards bolNegative, here to the three-argument
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_236.AliquotaColumn), Me.dt760_236.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstIta() As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstItaColumn), Me.dt760_236.ImpEstItaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(Me.dt760_236.ImpEstItaColumn), value, Me.dt760_236.ImpEstItaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstIta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(Me.dt760_236.ImpEstItaColumn), Me.dt760_236.ImpEstItaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CreInd is read as a Short, like Calcolo.
        ''' </summary>
        Public Property CreInd() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_236.CreIndColumn), Me.dt760_236.CreIndColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The same substring test as in Calcolo, with "0|1|2": 0, 1 and 2 pass. For
                ' example, 3 gives "3", which is not found, so the message is shown and nothing is
                ' stored.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreInd della tabella 760_236", value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dt760_236.CreIndColumn), value, Me.dt760_236.CreIndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The fourth key column, limited to 3 characters. Because it belongs to the primary key,
        ''' it may not be null once the row is in the table.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_236.Sys_NumArcColumn), Me.dt760_236.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_236.Sys_NumArcColumn), value, Me.dt760_236.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Assigning a value replaces the number the table generated. A value that another row
        ''' already has, together with equal other key columns, fails the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_236.Sys_IdentityColumn), Me.dt760_236.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt760_236.Sys_IdentityColumn), value, Me.dt760_236.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on every new row before Add_760_236Row, because the column rejects null
        ''' values.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_236.Sys_NumDicColumn), Me.dt760_236.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(Me.dt760_236.Sys_NumDicColumn), value, Me.dt760_236.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
    #End Region
End Class
