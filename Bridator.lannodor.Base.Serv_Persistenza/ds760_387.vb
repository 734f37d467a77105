' Defines a typed, serializable DataSet that holds one table, named 760_387, together with its
' nested typed table and row classes. The dataset's constructors either build the table through
' InitClass or, when deserializing, rebuild it from a stored XML schema and then bind the typed
' column fields through InitVars. Every typed row property reaches its column through those
' fields, so they must be bound before any row is read or written. The table carries a five-column
' primary key, which FindByKey relies on, and an auto-numbered identity column. Setters for the
' coded Short columns check the value against a pipe-separated list before storing it, and all
' reads and writes go through base-class helpers that receive the column name.
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable works together with the protected constructor that takes SerializationInfo and
''' StreamingContext, which rebuilds the dataset from serialized data.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_387
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the single table. InitClass sets it on fresh construction, InitVars sets
    ''' it after deserialization or cloning, and the _760_387 property returns it.
    ''' </summary>
    Private dt760_387 As _760_387DataTable

    ''' <summary>
    ''' Builds a fresh dataset: InitClass names it, turns on constraint enforcement and adds a new,
    ''' empty typed table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' If the stored schema text is Nothing, the Else branch builds the table from scratch, the
        ' same way the parameterless constructor does.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' The schema is first loaded into a throwaway untyped DataSet, so that its table can
            ' be wrapped in the typed class below.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_387")) Is Nothing) Then
                ' The typed table constructor used here takes only the name of the schema table
                ' and copies no columns. The columns arrive through the Merge below, because it
                ' runs with MissingSchemaAction.Add.
                Me.Tables.Add(New _760_387DataTable(ds.Tables("760_387")))
            End If
            ' The dataset name and the constraint setting follow the serialized schema rather than
            ' the defaults that InitClass would apply.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' ds holds only a schema and no rows, so this Merge copies only columns and
            ' constraints into the typed table. The rows are loaded later.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must run after Merge, because only then do the columns exist. Run earlier, the
            ' column fields would stay Nothing and every row property would fail when it looks up
            ' bridator column.
            InitVars()
        Else
            InitClass()
        End If
        ' This runs on both branches, after the table and bridator columns are in place, so the
        ' serialized rows load into the typed table.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds dt760_387 to whichever table named 760_387 the collection holds at this moment. If
    ''' there is no such table, the field becomes Nothing and no column fields are bound. A table
    ''' with that name that is not a _760_387DataTable makes the CType throw.
    ''' </summary>
    Friend Sub InitVars()
        dt760_387 = CType(Me.Tables("760_387"), _760_387DataTable)
        If (Not (dt760_387) Is Nothing) Then
            dt760_387.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Used only on fresh construction. It adds a new table, so calling it on an instance that
    ''' already has a table named 760_387 would fail on the duplicate name.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_387"
        Me.EnforceConstraints = True
        dt760_387 = New _760_387DataTable()
        Me.Tables.Add(dt760_387)
    End Sub

    ''' <summary>
    ''' Both overrides report the Tables and Relations collections as not needing serialization as
    ''' properties; the constructors recreate the table in code instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables for an exact runtime type match and returns the first table that matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            ' Is compares exact types, so a subclass of objtype does not match. For example,
            ' GetType(_760_387DataTable) finds the single table held here.
            If dt.GetType Is objtype Then
                ' The DataTable is converted to DataTableBase on return, so a table that matches
                ' must also derive from DataTableBase, or the conversion fails.
                Return dt
            End If
        Next
        ' Reached when no table has exactly that type.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field. After deserialization it is Nothing if the schema held no 760_387
    ''' table.
    ''' </summary>
    Public ReadOnly Property _760_387() As _760_387DataTable
        Get
            Return dt760_387
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        ' The cast holds because the base Clone produces an instance of this same class.
        Dim cln As ds760_387 = CType(MyBase.Clone, ds760_387)
        ' The clone must bind its own typed field and column fields to its own table, otherwise
        ' its row properties would not find their columns.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_387DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column. InitClass binds them for a new table, and InitVars binds them for
        ''' a cloned or deserialized one. Row properties read them through the matching ...Column
        ''' properties.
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
        ''' Used for fresh construction, where InitClass creates all the columns. Both constructors
        ''' set the same base-class properties, so a change made to one must also be made to the
        ''' other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_387")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only during deserialization. It takes just the name from the given table and leaves
        ''' the column fields unbound until the dataset's InitVars calls this table's InitVars after
        ''' Merge.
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
        ''' Looks each column up by name. A name missing from the table leaves its field Nothing,
        ''' and the matching row property then fails when it reads the column name.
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
            dcDataIni = Me.Columns("DataIni")
            dcDataFin = Me.Columns("DataFin")
            dcCodReg = Me.Columns("CodReg")
            dcCodCom = Me.Columns("CodCom")
            dcObbiettivo = Me.Columns("Obbiettivo")
            dcTipologiaCosti = Me.Columns("TipologiaCosti")
            dcCostiAgev = Me.Columns("CostiAgev")
            dcIntAiuto = Me.Columns("IntAiuto")
            dcImpAiutoSpet = Me.Columns("ImpAiutoSpet")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinal positions.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes the column itself reject longer strings with an ArgumentException;
            ' for example, a two-character FLAG value fails.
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
            ' PK is stored only as an extended property, and nothing in this class reads it. The
            ' table's real key is the constraint added at the end of this method, and that key
            ' also includes Sys_NumArc.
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
            dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRegBase.MaxLength = 2
            Me.Columns.Add(dcCodRegBase)
            ' The Short columns have no length limit. Their allowed codes are checked only by the
            ' row setters, not by the column.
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
            dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            Me.Columns.Add(dcDataIni)
            dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            Me.Columns.Add(dcDataFin)
            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            Me.Columns.Add(dcCodReg)
            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Me.Columns.Add(dcCodCom)
            dcObbiettivo = New DataColumn("Obbiettivo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcObbiettivo)
            dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipologiaCosti)
            ' CostiAgev and ImpAiutoSpet hold whole numbers as Int64, while IntAiuto holds a
            ' Decimal. All three read through getters that also come in an overload taking
            ' bolNegative.
            dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCostiAgev)
            dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcIntAiuto)
            dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpAiutoSpet)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Each new row gets the next number in the sequence, so the first three rows added to
            ' an empty table are numbered 1, 2 and 3.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default value, so a row must have it set before it is added, or
            ' the add raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes these five columns the table's PrimaryKey. That forbids nulls in
            ' them, rejects any second row with the same five values, and enables the Rows.Find
            ' call in FindByKey.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_387", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each ...Column property returns its bound field as it stands, which is Nothing until
        ''' InitClass or InitVars has run.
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

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder creates only typed rows. An index outside 0 to
        ''' Count minus 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_387Row
            Get
                Return CType(Me.Rows(index), _760_387Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_387DataTable = CType(MyBase.Clone, _760_387DataTable)
            ' Binds the cloned table's column fields to its own columns, so that its rows work.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached and must be added with Add_760_387Row. Until then the table's
        ''' constraints are not checked against it.
        ''' </summary>
        Public Function New_760_387Row() As _760_387Row
            Return CType(Me.NewRow, _760_387Row)
        End Function

        Public Sub Remove_760_387Row(ByVal row As _760_387Row)
            ' The row leaves the collection entirely instead of being marked Deleted.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_387Row(ByVal row As _760_387Row)
            ' The constraints are checked here. A duplicate five-column key raises
            ' ConstraintException, and a null key column or a null Sys_NumDic raises
            ' NoNullAllowedException.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the DataRowCollection, so each item is a _760_387Row typed as Object.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The DataTable calls this whenever it creates a row, which makes every row of this
            ' table a _760_387Row.
            Return New _760_387Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row class this table uses, to match NewRowFromBuilder.
            Return GetType(_760_387Row)
        End Function

        ''' <summary>
        ''' The values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, ChiaveMov, Sys_NumArc. The result is Nothing when no row has all five
        ''' values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_387Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_387Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_387Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed table cached by the constructor. Each property uses it to reach its own DataColumn
        ''' and that column's name.
        ''' </summary>
        Private dt760_387 As _760_387DataTable

        ''' <summary>
        ''' Caches the typed table so each property reaches bridator column through the fields that
        ''' InitClass or InitVars set. If those fields are unbound, every property fails.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_387 = CType(Me.Table, _760_387DataTable)
        End Sub

        ''' <summary>
        ''' Each property passes the stored value and the column name to base-class helpers. The
        ''' string length limit comes from the column's MaxLength, not from the property.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_387.FLAGColumn), dt760_387.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.FLAGColumn), Value, dt760_387.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_387.DatVarColumn), dt760_387.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.DatVarColumn), Value, dt760_387.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_387.OraVarColumn), dt760_387.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.OraVarColumn), Value, dt760_387.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_387.FlagEditColumn), dt760_387.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.FlagEditColumn), Value, dt760_387.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_387.ChiavePadreDicColumn), dt760_387.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.ChiavePadreDicColumn), Value, dt760_387.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_387.ChiavePadreCustomColumn), dt760_387.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.ChiavePadreCustomColumn), Value, dt760_387.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_387.ChiaveCustomColumn), dt760_387.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.ChiaveCustomColumn), Value, dt760_387.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_387.ChiaveMovColumn), dt760_387.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.ChiaveMovColumn), Value, dt760_387.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property CodRegBase() As String
            Get
                Return GetFieldString(Me(dt760_387.CodRegBaseColumn), dt760_387.CodRegBaseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.CodRegBaseColumn), Value, dt760_387.CodRegBaseColumn.ColumnName)
            End Set
        End Property

        Public Property Quadro() As Short
            Get
                ' Short getters go through GetFieldShort, which receives the raw stored value, so
                ' any null handling happens there.
                Return GetFieldShort(Me(dt760_387.QuadroColumn), dt760_387.QuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a text search in the pipe-separated string, so a value passes when
                ' bridator decimal text appears anywhere in it. Here that accepts exactly 0 to 24: "24"
                ' is found, but "25" and "-1" are not. When editing any of these lists, keep in
                ' mind that a number passes wherever bridator digits happen to sit side by side.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24").Contains(Value.ToString) Then
                    ' A rejected value shows a modal message box and returns. The column keeps bridator
                    ' previous value, and the caller gets no exception or return value to detect
                    ' the rejection. Every coded setter below behaves the same way.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.QuadroColumn), Value, dt760_387.QuadroColumn.ColumnName)
            End Set
        End Property

        Public Property TipoNorma() As Short
            Get
                Return GetFieldShort(Me(dt760_387.TipoNormaColumn), dt760_387.TipoNormaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This list accepts 0, 1, 2, 3 and 5. A 4 is rejected, and so is 23, because "2|3"
                ' never puts those two digits side by side.
                If Not ("0|1|2|3|5").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.TipoNormaColumn), Value, dt760_387.TipoNormaColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_387.AnnoColumn), dt760_387.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.AnnoColumn), Value, dt760_387.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Numero() As String
            Get
                Return GetFieldString(Me(dt760_387.NumeroColumn), dt760_387.NumeroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.NumeroColumn), Value, dt760_387.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return GetFieldString(Me(dt760_387.ArticoloColumn), dt760_387.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.ArticoloColumn), Value, dt760_387.ArticoloColumn.ColumnName)
            End Set
        End Property

        Public Property Estensione() As Short
            Get
                Return GetFieldShort(Me(dt760_387.EstensioneColumn), dt760_387.EstensioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This list accepts 0 to 31. A value of 32 is rejected, because no 3 is directly
                ' followed by a 2 anywhere in the string.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.EstensioneColumn), Value, dt760_387.EstensioneColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Num() As String
            Get
                Return GetFieldString(Me(dt760_387.Comma_NumColumn), dt760_387.Comma_NumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.Comma_NumColumn), Value, dt760_387.Comma_NumColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Est() As Short
            Get
                Return GetFieldShort(Me(dt760_387.Comma_EstColumn), dt760_387.Comma_EstColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Uses the same 0 to 31 list as Estensione.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.Comma_EstColumn), Value, dt760_387.Comma_EstColumn.ColumnName)
            End Set
        End Property

        Public Property Comma_Let() As String
            Get
                Return GetFieldString(Me(dt760_387.Comma_LetColumn), dt760_387.Comma_LetColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.Comma_LetColumn), Value, dt760_387.Comma_LetColumn.ColumnName)
            End Set
        End Property

        Public Property CodCar() As String
            Get
                Return GetFieldString(Me(dt760_387.CodCarColumn), dt760_387.CodCarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.CodCarColumn), Value, dt760_387.CodCarColumn.ColumnName)
            End Set
        End Property

        Public Property CodAtt() As String
            Get
                Return GetFieldString(Me(dt760_387.CodAttColumn), dt760_387.CodAttColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.CodAttColumn), Value, dt760_387.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property Settore() As Short
            Get
                Return GetFieldShort(Me(dt760_387.SettoreColumn), dt760_387.SettoreColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts 0 to 5; for example, 6 is rejected.
                If Not ("0|1|2|3|4|5").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.SettoreColumn), Value, dt760_387.SettoreColumn.ColumnName)
            End Set
        End Property

        Public Property TipoSIEG() As Short
            Get
                Return GetFieldShort(Me(dt760_387.TipoSIEGColumn), dt760_387.TipoSIEGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts 0 to 13. A value of 14 is rejected, because the string ends at "13".
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.TipoSIEGColumn), Value, dt760_387.TipoSIEGColumn.ColumnName)
            End Set
        End Property

        Public Property DataIni() As String
            Get
                Return GetFieldString(Me(dt760_387.DataIniColumn), dt760_387.DataIniColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.DataIniColumn), Value, dt760_387.DataIniColumn.ColumnName)
            End Set
        End Property

        Public Property DataFin() As String
            Get
                Return GetFieldString(Me(dt760_387.DataFinColumn), dt760_387.DataFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.DataFinColumn), Value, dt760_387.DataFinColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As String
            Get
                Return GetFieldString(Me(dt760_387.CodRegColumn), dt760_387.CodRegColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.CodRegColumn), Value, dt760_387.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property CodCom() As String
            Get
                Return GetFieldString(Me(dt760_387.CodComColumn), dt760_387.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.CodComColumn), Value, dt760_387.CodComColumn.ColumnName)
            End Set
        End Property

        Public Property Obbiettivo() As Short
            Get
                Return GetFieldShort(Me(dt760_387.ObbiettivoColumn), dt760_387.ObbiettivoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts 0 to 4; for example, 5 is rejected.
                If Not ("0|1|2|3|4").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Obbiettivo della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.ObbiettivoColumn), Value, dt760_387.ObbiettivoColumn.ColumnName)
            End Set
        End Property

        Public Property TipologiaCosti() As Short
            Get
                Return GetFieldShort(Me(dt760_387.TipologiaCostiColumn), dt760_387.TipologiaCostiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Accepts 0 to 20 and 31. The values 21 to 30 are rejected; for example, "21"
                ' never occurs in the string, because "12|13" separates the 2 from the next 1.
                If Not ("0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31").Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_387", Value.ToString))
                    Return
                End If
                SetField(Me(dt760_387.TipologiaCostiColumn), Value, dt760_387.TipologiaCostiColumn.ColumnName)
            End Set
        End Property

        Public Property CostiAgev() As Int64
            Get
                ' The parameterless getter always passes False for bolNegative. The overload below
                ' lets the caller choose the flag.
                Return GetFieldlong(Me(dt760_387.CostiAgevColumn), dt760_387.CostiAgevColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_387.CostiAgevColumn), Value, dt760_387.CostiAgevColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's bolNegative to GetFieldlong; writing still
        ''' goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_387.CostiAgevColumn), dt760_387.CostiAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IntAiuto() As Decimal
            Get
                Return GetFieldDec(Me(dt760_387.IntAiutoColumn), dt760_387.IntAiutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_387.IntAiutoColumn), Value, dt760_387.IntAiutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as CostiAgev, but it forwards the flag to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_387.IntAiutoColumn), dt760_387.IntAiutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpAiutoSpet() As Int64
            Get
                Return GetFieldlong(Me(dt760_387.ImpAiutoSpetColumn), dt760_387.ImpAiutoSpetColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_387.ImpAiutoSpetColumn), Value, dt760_387.ImpAiutoSpetColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as CostiAgev, but for ImpAiutoSpet.
        ''' </summary>
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_387.ImpAiutoSpetColumn), dt760_387.ImpAiutoSpetColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so changing it on a row already in the table
        ''' rechecks uniqueness against the other rows.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_387.Sys_NumArcColumn), dt760_387.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_387.Sys_NumArcColumn), Value, dt760_387.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A value written here replaces the number the auto-increment assigned; it stays subject
        ''' to the column's ban on null.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_387.Sys_IdentityColumn), dt760_387.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_387.Sys_IdentityColumn), Value, dt760_387.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, because the column does not allow nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_387.Sys_NumDicColumn), dt760_387.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(dt760_387.Sys_NumDicColumn), Value, dt760_387.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
