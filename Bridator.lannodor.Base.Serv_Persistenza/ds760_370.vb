' Defines a serializable typed DataSet that carries one table, "760_370", whose 34 columns, key
' constraint and typed row accessors are all built in code. The dataset owns the table, and the
' table creates its DataColumn objects and caches them in fields. Each row caches its table and
' reads or writes every cell through helpers inherited from DataRowBase, finding the cell by those
' cached columns. The cached column fields are the state everything shares. The table's InitClass
' fills them when the schema is built in code, and InitVars fills them after Clone or
' deserialization. Either must run before any row property or column accessor is used.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

    '''<summary>
    '''Rappresenta il dataset 'ds760_370' di tipo 'ds760_370'
    '''</summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_370
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region "Variabili"
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it for a schema built in code, and
    ''' InitVars sets it after Clone or deserialization. The _760_370 property returns it as it
    ''' stands, so it is Nothing until one of those has run.
    ''' </summary>
    Private dt760_370 As _760_370DataTable
#End Region


#Region "Constructors"
    ''' <summary>
    ''' Builds the whole schema from code: the dataset name, the table and, through the table's own
    ''' constructor, all its columns and the unique key.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization rebuilds the schema before the data. The typed table is added empty, Merge
    ''' supplies bridator columns from the stored XML schema, InitVars binds the column fields, and only
    ''' then GetSerializationData restores the contents. Changing this order leaves column fields
    ''' Nothing, or lets Merge create a plain DataTable under the same name.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        ' The stored schema decides the shape only when it is present. Otherwise the code-built
        ' schema is used, and the serialized rows are read into that.
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the stored schema has no table named "760_370", no typed table is added here.
            ' InitVars then finds no table, and the _760_370 property stays Nothing.
            If Not (ds.Tables("760_370") Is Nothing) Then
                ' The typed table constructor used here takes only the table name from the schema
                ' table and adds no columns, so the table is still empty of columns until Merge
                ' runs.
                Me.Tables.Add(New _760_370DataTable(ds.Tables("760_370")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge adds the schema's columns and constraints to the
            ' existing table that has the same name. Passing False for preserveChanges is harmless
            ' because the schema dataset holds no rows yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            ' Fallback when the serialization info carries no schema string: the same code-built
            ' schema as the default constructor.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized rows into the tables already present.
        ' This is why the schema and the typed table must exist before this call.
        Me.GetSerializationData(info, context)
    End Sub
#End Region


    ''' <summary>
    ''' Rebinds the dataset field and the table's column fields by name. The lookup result is
    ''' converted to _760_370DataTable, so a table named "760_370" that is a plain DataTable makes
    ''' this conversion throw at run time.
    ''' </summary>
    Friend Sub InitVars()
        dt760_370 = Me.Tables("760_370")
        ' A missing table is tolerated: the field stays Nothing, and no column binding is
        ' attempted.
        If (Not dt760_370 Is Nothing) Then
            dt760_370.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used by the default constructor and by deserialization when no schema is stored. It is the
    ''' only place where the dataset itself creates the table.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_370"
        ' With EnforceConstraints True, the table's five-column unique key is checked on every add
        ' or key change. A duplicate throws at once instead of at a later EnforceConstraints
        ' switch.
        Me.EnforceConstraints = True


        ' Creating the table here runs the table's InitClass, so every column field is already
        ' bound and InitVars is not needed on this path.
        dt760_370 = New _760_370DataTable
        Me.Tables.Add(dt760_370)

    End Sub

    ''' <summary>
    ''' Returning False tells DataSet that the Tables collection need not be written as a property,
    ''' because the constructors rebuild the table either from code or from the stored XML schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not written as a property. The class defines no relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Linear scan over Tables that compares the exact runtime type, so base types do not match.
    ''' For example, GetTabellaByType(GetType(_760_370DataTable)) returns this dataset's table,
    ''' while GetTabellaByType(GetType(DataTableBase)) returns Nothing. The first match wins, and
    ''' Nothing comes back when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' The match is returned as DataTableBase, so a type that does not derive from
                ' DataTableBase makes this conversion throw instead of returning the table.
                Return dt
            End If
        Next
        Return Nothing
    End Function

#Region "Classi Tabelle"

#Region "Classe _760_370DataTable"

        ''' <summary>
        ''' Returns the cached table field without looking it up, so its value depends on InitClass
        ''' or InitVars having run on this instance.
        ''' </summary>
        Public ReadOnly Property _760_370() As _760_370DataTable
        Get
            Return dt760_370
        End Get
    End Property


      '''<summary>
    '''Clona l'intero dataset senza i dati
    '''</summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies only schema, with no rows, and returns an instance of this derived
        ' type, so the cast holds.
        Dim cln As ds760_370 = CType(MyBase.Clone, ds760_370)
        ' Rebinds the clone's own fields. Without it, the clone's _760_370 property would not
        ' point at the table in the clone's Tables, and that table's column fields would not be
        ' bound either.
        cln.InitVars()
        Return cln
    End Function


    '''<summary>
    '''Rappresenta la tabella '760_370' del dataset 'ds760_370'
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_370DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One cached column per schema column, in the order InitClass adds them. Row properties
        ''' look up cells only through these fields, never by name, so each one must be bound before
        ''' rows are read or written.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcChiavePadre As DataColumn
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
        Private dcCodForGiu As DataColumn
        Private dcDimImpresa As DataColumn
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
        Private dcTipoAiuto As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

        ''' <summary>
        ''' Builds the full column set and the unique key, then sets base-class properties. The
        ''' dataset's InitClass relies on this constructor to produce a table that is ready to use.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_370")
            InitClass()

      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the table name. No columns and no constraint are created, so the caller must
        ''' supply columns, as Merge does in the dataset's deserialization constructor, and then
        ''' call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name. A name absent from Columns leaves bridator field Nothing,
        ''' and every row property using that column then fails, so these names must match the
        ''' schema exactly.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcChiavePadre = Me.Columns("ChiavePadre")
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
            dcCodForGiu = Me.Columns("CodForGiu")
            dcDimImpresa = Me.Columns("DimImpresa")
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
            dcTipoAiuto = Me.Columns("TipoAiuto")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        ''' <summary>
        ''' Creates the 34 columns in a fixed order and binds each field at the same time. Every
        ''' string column gets a MaxLength, and DataColumn enforces it on write. For example,
        ''' assigning "AB" to FLAG (MaxLength 1) throws ArgumentException.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is plain metadata on the column. It has no effect on
            ' DataTable behavior, and the key that Find and the uniqueness check use is the
            ' constraint added at the end.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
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
            ' Int16 columns hold values from -32768 to 32767. A value outside that range fails
            ' when it is converted on write.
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
            dcCodForGiu = New DataColumn("CodForGiu", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodForGiu.MaxLength = 2
            Me.Columns.Add(dcCodForGiu)
            dcDimImpresa = New DataColumn("DimImpresa", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDimImpresa)
            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            Me.Columns.Add(dcCodAtt)
            dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSettore)
            dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoSIEG)
            ' Importo, CostiAgev and ImpAiutoSpet are whole-number Int64 columns, while IntAiuto
            ' below is Decimal, so only that one keeps fractional digits.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImporto)
            ' DataIni and DataFin are stored as text of at most 8 characters, not as DateTime, so
            ' the column performs no date validation.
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
            dcTipoAiuto = New DataColumn("TipoAiuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoAiuto)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Each new row added to this table instance gets the next value, starting at 1 and
            ' stepping by 1, so the first three rows get 1, 2 and 3. The column is not part of the
            ' unique key, so it does not take part in FindByKey.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcSys_UserNumber)
            ' Passing True makes this constraint the table's PrimaryKey. Its five columns
            ' therefore also become non-nullable, and Rows.Find matches values in this exact
            ' column order. Two rows may share ChiavePadre, ChiaveCustom and ChiaveMov if
            ' Sys_ProcessId or Sys_UserNumber differ. Adding a row whose five values repeat
            ' another row's throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_370", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub


        ''' <summary>
        ''' Each column accessor returns its cached field as it stands. It is Nothing if the table
        ''' was built by the name-only constructor and InitVars has not yet run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
        Get
            Return dcFLAG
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


        Public ReadOnly Property CodForGiuColumn() As DataColumn
            Get
                Return dcCodForGiu
            End Get
        End Property


        Public ReadOnly Property DimImpresaColumn() As DataColumn
            Get
                Return dcDimImpresa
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


        Public ReadOnly Property TipoAiutoColumn() As DataColumn
            Get
                Return dcTipoAiuto
            End Get
        End Property


        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property


        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property


        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges removes them, so Count can
        ''' be larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' Can return a row marked Deleted, and reading bridator current fields then throws. An index
        ''' outside 0 to Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_370Row
            Get
                Return CType(Rows(index), _760_370Row)
            End Get
        End Property


      '''<summary>
      '''Clona l'intera tabella senza i dati
      '''</summary>
    Public Overrides Function Clone() As System.Data.DataTable
        ' The base Clone copies the schema without rows, and InitVars then binds the new table's
        ' column fields by name to the clone's own columns.
        Dim cln As _760_370DataTable = CType(MyBase.Clone, _760_370DataTable)
        cln.InitVars()
        Return cln
    End Function


        Public Function New_760_370Row() As _760_370Row
            ' NewRow goes through NewRowFromBuilder, so the result is a _760_370Row. It is
            ' detached and gets no Sys_Identity value or constraint check until Add_760_370Row
            ' adds it.
            Return CType(Me.NewRow, _760_370Row)
        End Function

        Public Sub Remove_760_370Row(ByVal row As _760_370Row)
            ' Rows.Remove takes the row out of the collection completely instead of marking it
            ' Deleted. Change tracking therefore no longer reports it for a later save.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_370Row(ByVal row As _760_370Row)
            ' Rows.Add checks the key constraint at once. A duplicate five-column key throws
            ' ConstraintException, a null key value throws NoNullAllowedException, and a row that
            ' already belongs to a table throws ArgumentException.
            Me.Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRowCollection, including rows marked Deleted. The
            ' items are typed rows at run time but come back as Object.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            ' This override makes every row created by NewRow, by Rows.Add with values, or by
            ' Merge a _760_370Row.
            Return New _760_370Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row type to use where it allocates row arrays, such as in
            ' Select and GetChanges.
            Return GetType(_760_370Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_370Row
            ' Uses the PrimaryKey that the unique constraint set, so the five values must be given
            ' in key order, and Nothing comes back when no row matches. For example,
            ' FindByKey("0001", "ABC", "0002", 5, 1) returns only the row with exactly those five
            ' values. Without a PrimaryKey, Rows.Find throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber}), _760_370Row)
        End Function
    End Class

#End Region

#Region "Classe _760_370Row"
    '''<summary>
    '''Rappresenta le righe della tabella '_760_370'
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_370Row
      Inherits DataRowBase

        ''' <summary>
        ''' Cached typed table, so each property can reach the column fields without casting
        ''' Me.Table on every access.
        ''' </summary>
        Private dt760_370 As _760_370DataTable


        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because rows are created only through NewRowFromBuilder of
            ' _760_370DataTable, which passes the builder that sets this row's Table.
            dt760_370 = CType(Me.Table, _760_370DataTable)
        End Sub


        Public Property FLAG() As String
        Get
            ' Reads the current cell value by the cached column and passes it, with the column
            ' name, to the base helper GetFieldString, which decides the value returned. Reading a
            ' row marked Deleted throws before the helper is reached.
            Return GetFieldString(Me(dt760_370.FLAGColumn), dt760_370.FLAGColumn.ColumnName)
        End Get
        Set(ByVal Value As String)
            ' Passes the cell, the new value and the column name to the base helper SetField,
            ' typed as String. Column rules still apply on write, so a value longer than MaxLength
            ' throws.
            SetField(Of String)(Me(dt760_370.FLAGColumn), Value, dt760_370.FLAGColumn.ColumnName)
        End Set
    End Property


        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_370.ChiavePadreColumn), dt760_370.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' ChiavePadre is part of the five-column key. Once the row is in the table,
                ' changing it so that another row's key is repeated throws ConstraintException
                ' while EnforceConstraints is True.
                SetField(Of String)(Me(dt760_370.ChiavePadreColumn), value, dt760_370.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_370.ChiaveCustomColumn), dt760_370.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.ChiaveCustomColumn), value, dt760_370.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_370.ChiaveMovColumn), dt760_370.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.ChiaveMovColumn), value, dt760_370.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        Public Property CodAiuto() As String
            Get
                Return GetFieldString(Me(dt760_370.CodAiutoColumn), dt760_370.CodAiutoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodAiutoColumn), value, dt760_370.CodAiutoColumn.ColumnName)
            End Set
        End Property


        Public Property CodRegBase() As String
            Get
                Return GetFieldString(Me(dt760_370.CodRegBaseColumn), dt760_370.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodRegBaseColumn), value, dt760_370.CodRegBaseColumn.ColumnName)
            End Set
        End Property


        Public Property Quadro() As Int16
            Get
                ' Int16 properties read through the base helper GetFieldShort with the column
                ' name, and write through SetField typed as Int16.
                Return GetFieldShort(Me(dt760_370.QuadroColumn), dt760_370.QuadroColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.QuadroColumn), value, dt760_370.QuadroColumn.ColumnName)
            End Set
        End Property


        Public Property TipoNorma() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.TipoNormaColumn), dt760_370.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.TipoNormaColumn), value, dt760_370.TipoNormaColumn.ColumnName)
            End Set
        End Property


        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_370.AnnoColumn), dt760_370.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.AnnoColumn), value, dt760_370.AnnoColumn.ColumnName)
            End Set
        End Property


        Public Property Numero() As String
            Get
                Return GetFieldString(Me(dt760_370.NumeroColumn), dt760_370.NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.NumeroColumn), value, dt760_370.NumeroColumn.ColumnName)
            End Set
        End Property


        Public Property Articolo() As String
            Get
                Return GetFieldString(Me(dt760_370.ArticoloColumn), dt760_370.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.ArticoloColumn), value, dt760_370.ArticoloColumn.ColumnName)
            End Set
        End Property


        Public Property Estensione() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.EstensioneColumn), dt760_370.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.EstensioneColumn), value, dt760_370.EstensioneColumn.ColumnName)
            End Set
        End Property


        Public Property Comma_Num() As String
            Get
                Return GetFieldString(Me(dt760_370.Comma_NumColumn), dt760_370.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.Comma_NumColumn), value, dt760_370.Comma_NumColumn.ColumnName)
            End Set
        End Property


        Public Property Comma_Est() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.Comma_EstColumn), dt760_370.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.Comma_EstColumn), value, dt760_370.Comma_EstColumn.ColumnName)
            End Set
        End Property


        Public Property Comma_Let() As String
            Get
                Return GetFieldString(Me(dt760_370.Comma_LetColumn), dt760_370.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.Comma_LetColumn), value, dt760_370.Comma_LetColumn.ColumnName)
            End Set
        End Property


        Public Property CodCar() As String
            Get
                Return GetFieldString(Me(dt760_370.CodCarColumn), dt760_370.CodCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodCarColumn), value, dt760_370.CodCarColumn.ColumnName)
            End Set
        End Property


        Public Property CodForGiu() As String
            Get
                Return GetFieldString(Me(dt760_370.CodForGiuColumn), dt760_370.CodForGiuColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodForGiuColumn), value, dt760_370.CodForGiuColumn.ColumnName)
            End Set
        End Property


        Public Property DimImpresa() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.DimImpresaColumn), dt760_370.DimImpresaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.DimImpresaColumn), value, dt760_370.DimImpresaColumn.ColumnName)
            End Set
        End Property


        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dt760_370.CodAttColumn), dt760_370.CodAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodAttColumn), value, dt760_370.CodAttColumn.ColumnName)
            End Set
        End Property


        Public Property Settore() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.SettoreColumn), dt760_370.SettoreColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.SettoreColumn), value, dt760_370.SettoreColumn.ColumnName)
            End Set
        End Property


        Public Property TipoSIEG() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.TipoSIEGColumn), dt760_370.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.TipoSIEGColumn), value, dt760_370.TipoSIEGColumn.ColumnName)
            End Set
        End Property


        Public Property Importo() As Int64
            Get
                ' The parameterless Importo always passes False as the third argument of
                ' GetFieldlong. Reading Importo therefore gives the same result as Importo(False).
                Return GetFieldlong(Me(dt760_370.ImportoColumn), dt760_370.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_370.ImportoColumn), value, dt760_370.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that passes the caller's bolNegative through to GetFieldlong
        ''' unchanged. It is the only way to read the column with True.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_370.ImportoColumn), dt760_370.ImportoColumn.ColumnName, bolNegative)
        End Get
    End Property


        Public Property DataIni() As String
            Get
                Return GetFieldString(Me(dt760_370.DataIniColumn), dt760_370.DataIniColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.DataIniColumn), value, dt760_370.DataIniColumn.ColumnName)
            End Set
        End Property


        Public Property DataFin() As String
            Get
                Return GetFieldString(Me(dt760_370.DataFinColumn), dt760_370.DataFinColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.DataFinColumn), value, dt760_370.DataFinColumn.ColumnName)
            End Set
        End Property


        Public Property CodRegProg() As String
            Get
                Return GetFieldString(Me(dt760_370.CodRegProgColumn), dt760_370.CodRegProgColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodRegProgColumn), value, dt760_370.CodRegProgColumn.ColumnName)
            End Set
        End Property


        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_370.CodComColumn), dt760_370.CodComColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_370.CodComColumn), value, dt760_370.CodComColumn.ColumnName)
            End Set
        End Property


        Public Property TipologiaCosti() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.TipologiaCostiColumn), dt760_370.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.TipologiaCostiColumn), value, dt760_370.TipologiaCostiColumn.ColumnName)
            End Set
        End Property


        Public Property CostiAgev() As Int64
            Get
                ' CostiAgev follows the same pattern as Importo: the plain property passes False,
                ' and the overload below passes the caller's flag.
                Return GetFieldlong(Me(dt760_370.CostiAgevColumn), dt760_370.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_370.CostiAgevColumn), value, dt760_370.CostiAgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_370.CostiAgevColumn), dt760_370.CostiAgevColumn.ColumnName, bolNegative)
        End Get
    End Property


        Public Property IntAiuto() As Decimal
            Get
                ' Decimal read through GetFieldDec, with the same fixed-False pattern as the Int64
                ' amounts. The overload below passes the caller's bolNegative.
                Return GetFieldDec(Me(dt760_370.IntAiutoColumn), dt760_370.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_370.IntAiutoColumn), value, dt760_370.IntAiutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
        Get
            Return GetFieldDec(Me(dt760_370.IntAiutoColumn), dt760_370.IntAiutoColumn.ColumnName, bolNegative)
        End Get
    End Property


        Public Property ImpAiutoSpet() As Int64
            Get
                ' ImpAiutoSpet uses the same GetFieldlong pattern: False for the plain property,
                ' and the caller's flag for the overload.
                Return GetFieldlong(Me(dt760_370.ImpAiutoSpetColumn), dt760_370.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(dt760_370.ImpAiutoSpetColumn), value, dt760_370.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Long
        Get
            Return GetFieldlong(Me(dt760_370.ImpAiutoSpetColumn), dt760_370.ImpAiutoSpetColumn.ColumnName, bolNegative)
        End Get
    End Property


        Public Property TipoAiuto() As Int16
            Get
                Return GetFieldShort(Me(dt760_370.TipoAiutoColumn), dt760_370.TipoAiutoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                SetField(Of Int16)(Me(dt760_370.TipoAiutoColumn), value, dt760_370.TipoAiutoColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_Identity() As Int32
            Get
                ' Int32 properties read through the base helper GetFieldInt. Sys_Identity is
                ' auto-incremented when the row is added, but this setter can still overwrite it.
                Return GetFieldInt(Me(dt760_370.Sys_IdentityColumn), dt760_370.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Of Int32)(Me(dt760_370.Sys_IdentityColumn), value, dt760_370.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_ProcessId() As Int32
            Get
                ' Sys_ProcessId and Sys_UserNumber complete the five-column key, so setting them
                ' follows the same uniqueness and non-null rules as the Chiave properties.
                Return GetFieldInt(Me(dt760_370.Sys_ProcessIdColumn), dt760_370.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Of Int32)(Me(dt760_370.Sys_ProcessIdColumn), value, dt760_370.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property


        Public Property Sys_UserNumber() As Int32
            Get
                Return GetFieldInt(Me(dt760_370.Sys_UserNumberColumn), dt760_370.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Of Int32)(Me(dt760_370.Sys_UserNumberColumn), value, dt760_370.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

#End Region

End Class
