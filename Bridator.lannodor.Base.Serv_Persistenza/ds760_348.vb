' Defines a typed DataSet with a single table, "760_348", plus its typed table and row classes.
' Normal construction builds the table through InitClass. Deserialization rebuilds it from an XML
' schema string and merges in the data. Either way, InitVars must then refresh the cached table
' and column references that every typed property reads. The table class defines the columns,
' their lengths and a five-column primary key that FindByKey relies on. The row class reads and
' writes each column through helpers inherited from DataRowBase, and its coded Int16 setters
' reject values outside a fixed list with a message box instead of an exception.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_348
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one table. It is set by InitClass or InitVars and returned by the
    ''' _760_348 property, so it goes stale if the Tables collection is rebuilt without a later
    ''' InitVars call.
    ''' </summary>
    Private dt760_348 As _760_348DataTable


    ''' <summary>
    ''' Normal construction builds the table, its columns and its key from scratch; the
    ''' deserialization constructor below takes the other path.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the stream carries a schema string, the table is rebuilt
    ''' from it and the data merged in; otherwise the table is built fresh. In both cases
    ''' GetSerializationData runs last, after the table exists.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String

        ' SerializationInfo.GetValue throws when the key is absent, so only a stored null value
        ' reaches the Else branch.
        strSchema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()

            ' The schema goes into a scratch DataSet first. Only bridator table definitions are used,
            ' through the typed table and the Merge below.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created with only the source table's name; its columns are not
            ' built here but arrive through the Merge below. If the schema has no table of that
            ' name, nothing is added and the cached field ends up Nothing after InitVars.
            If (Not (ds.Tables("760_348")) Is Nothing) Then Me.Tables.Add(New _760_348DataTable(ds.Tables("760_348")))

            ' Name and constraint mode come from the schema, so EnforceConstraints can be False
            ' here even though InitClass always sets it True.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the columns that the empty typed table
            ' lacks. With preserveChanges False, incoming values replace current ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge: before it the typed table has no columns for InitVars to look
            ' up, and every cached column would be Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches, after the table is in place.
        GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Re-reads the cached table by name and then bridator column references. Call it after any
    ''' operation that replaces the Tables collection's contents, or the properties keep pointing at
    ''' old objects.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws if a table of another type sits under this name; a missing table gives
        ' Nothing, which the next line guards against.
        dt760_348 = CType(Me.Tables("760_348"), _760_348DataTable)
        If Not dt760_348 Is Nothing Then dt760_348.InitVars()

    End Sub


    Private Sub InitClass()
        Me.DataSetName = "ds760_348"
        ' With EnforceConstraints True, the five-column unique constraint is checked on every row
        ' add and every key change.
        Me.EnforceConstraints = True

        ' Creating the table also builds its columns and key. Adding it to Tables makes the cached
        ' field and the collection refer to the same object.
        dt760_348 = New _760_348DataTable
        Me.Tables.Add(dt760_348)

    End Sub


    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property value; the
    ''' deserialization constructor rebuilds the table from the schema string instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Same treatment for Relations; InitClass defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing if there is none.
    ''' For example, passing GetType(_760_348DataTable) returns the one table here. A Nothing
    ''' argument throws on the Equals call.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As System.Data.DataTable
        ' Walks the tables in collection order; with the single table built by InitClass the loop
        ' runs once.
        For Each dt In Tables
            ' Exact type match: a table of a derived type does not match bridator base type.
            If objtype.Equals(dt.GetType) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function



    ''' <summary>
    ''' Returns the cached field rather than doing a lookup, so it is only current after InitClass
    ''' or InitVars.
    ''' </summary>
    Public ReadOnly Property _760_348() As _760_348DataTable
        Get
            Return dt760_348
        End Get
    End Property


    Public Overrides Function Clone() As DataSet
        ' The base clone copies the schema into a new instance of this type. InitVars then points
        ' the cached fields at the clone's own table and columns, so its properties do not return
        ' the source's objects.
        Dim cln As ds760_348 = CType(MyBase.Clone, ds760_348)
        cln.InitVars()
        Return cln
    End Function

#Region " TableAdapter Manager "
#End Region

#Region "DataTables"

    ''' <summary>
    ''' Typed table for "760_348". Bridator primary key is the five-column unique constraint added in
    ''' InitClass, and FindByKey depends on it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_348DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, filled by InitClass when the table is built here or by
        ''' InitVars after a merge or clone. The Column properties and the row class read them.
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
        Private dcTipologiaCosti As DataColumn
        Private dcCostiAgev As DataColumn
        Private dcIntAiuto As DataColumn
        Private dcImpAiutoSpet As DataColumn
        Private dcTipoAiuto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the DataSet's InitClass: sets the table name, builds the columns and key, then
        ''' assigns the base-class settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_348")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used on the deserialization path. Only the source table's name is taken and InitClass is
        ''' not called, so the table has no columns or constraint until the DataSet's Merge adds
        ''' them and InitVars caches them.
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
        ''' Columns are looked up by name. A name missing from a deserialized schema leaves bridator
        ''' field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcChiaveMov = Columns("ChiaveMov")
            dcCodRegBase = Columns("CodRegBase")
            dcQuadro = Columns("Quadro")
            dcTipoNorma = Columns("TipoNorma")
            dcAnno = Columns("Anno")
            dcNumero = Columns("Numero")
            dcArticolo = Columns("Articolo")
            dcEstensione = Columns("Estensione")
            dcComma_Num = Columns("Comma_Num")
            dcComma_Est = Columns("Comma_Est")
            dcComma_Let = Columns("Comma_Let")
            dcCodCar = Columns("CodCar")
            dcCodAtt = Columns("CodAtt")
            dcSettore = Columns("Settore")
            dcTipoSIEG = Columns("TipoSIEG")
            dcDataIni = Columns("DataIni")
            dcDataFin = Columns("DataFin")
            dcCodReg = Columns("CodReg")
            dcCodCom = Columns("CodCom")
            dcTipologiaCosti = Columns("TipologiaCosti")
            dcCostiAgev = Columns("CostiAgev")
            dcIntAiuto = Columns("IntAiuto")
            dcImpAiutoSpet = Columns("ImpAiutoSpet")
            dcTipoAiuto = Columns("TipoAiuto")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Each string column gets a MaxLength, and storing a longer value in the column throws
            ' ArgumentException. FLAG, for instance, holds one character, so "AB" is refused.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The DataColumn does not act on ExtendedProperties, so this mark adds no constraint;
            ' the key is enforced by the constraint at the end of InitClass. Sys_NumArc, the fifth
            ' key column, carries no such mark.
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
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcCodRegBase = New DataColumn("CodRegBase", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodRegBase.MaxLength = 2
            Columns.Add(dcCodRegBase)
            ' Coded Int16 columns have no range at the column level; allowed codes are checked
            ' only in the row setters.
            dcQuadro = New DataColumn("Quadro", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcQuadro)
            dcTipoNorma = New DataColumn("TipoNorma", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoNorma)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Columns.Add(dcAnno)
            dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumero.MaxLength = 5
            Columns.Add(dcNumero)
            dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcArticolo.MaxLength = 5
            Columns.Add(dcArticolo)
            dcEstensione = New DataColumn("Estensione", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcEstensione)
            dcComma_Num = New DataColumn("Comma_Num", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComma_Num.MaxLength = 5
            Columns.Add(dcComma_Num)
            dcComma_Est = New DataColumn("Comma_Est", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcComma_Est)
            dcComma_Let = New DataColumn("Comma_Let", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComma_Let.MaxLength = 5
            Columns.Add(dcComma_Let)
            dcCodCar = New DataColumn("CodCar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCar.MaxLength = 20
            Columns.Add(dcCodCar)
            dcCodAtt = New DataColumn("CodAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAtt.MaxLength = 6
            Columns.Add(dcCodAtt)
            dcSettore = New DataColumn("Settore", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSettore)
            dcTipoSIEG = New DataColumn("TipoSIEG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoSIEG)
            dcDataIni = New DataColumn("DataIni", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataIni.MaxLength = 8
            Columns.Add(dcDataIni)
            dcDataFin = New DataColumn("DataFin", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDataFin.MaxLength = 8
            Columns.Add(dcDataFin)
            dcCodReg = New DataColumn("CodReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodReg.MaxLength = 2
            Columns.Add(dcCodReg)
            dcCodCom = New DataColumn("CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodCom.MaxLength = 4
            Columns.Add(dcCodCom)
            dcTipologiaCosti = New DataColumn("TipologiaCosti", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipologiaCosti)
            dcCostiAgev = New DataColumn("CostiAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCostiAgev)
            dcIntAiuto = New DataColumn("IntAiuto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcIntAiuto)
            dcImpAiutoSpet = New DataColumn("ImpAiutoSpet", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpAiutoSpet)
            dcTipoAiuto = New DataColumn("TipoAiuto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoAiuto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Sys_Identity numbers rows locally. With seed 1 and step 1 the first new row gets 1
            ' and the next 2, unless a value is assigned through the row property.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and disallows nulls, so it must be set before the row is
            ' added; otherwise Rows.Add throws NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's PrimaryKey in this order,
            ' which also disallows nulls in them. FindByKey passes its arguments in the same
            ' order. Two rows sharing all five values make the add or edit throw
            ' ConstraintException while constraints are enforced.
            Constraints.Add(New UniqueConstraint("Uqc760_348", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Column accessors return the cached fields. After a deserialization whose schema lacked a
        ''' column, the matching accessor returns Nothing.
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
        ''' Rows.Count, which includes rows marked Deleted until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_348Row
            Get
                ' Valid indexes run from 0 to Count - 1; outside that range Rows throws
                ' IndexOutOfRangeException. The cast holds because every row is built by
                ' NewRowFromBuilder.
                Return CType(Me.Rows(index), _760_348Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The clone's columns are different objects from the source's, so InitVars re-caches
            ' them before the clone is returned.
            Dim cln As _760_348DataTable = CType(MyBase.Clone, _760_348DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_348Row() As _760_348Row
            ' NewRow goes through NewRowFromBuilder, so the result is a typed row. It receives its
            ' next Sys_Identity value here and stays detached until Add_760_348Row.
            Return CType(Me.NewRow, _760_348Row)
        End Function

        Public Sub Remove_760_348Row(ByVal row As _760_348Row)
            ' Rows.Remove takes the row out at once rather than marking it Deleted, so no deletion
            ' remains for later change tracking. A row not in this table throws.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_348Row(ByVal row As _760_348Row)
            ' Adding checks the non-null columns and the five-column uniqueness; a row that
            ' belongs to another table throws.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields rows in collection order, deleted rows included. A For Each loop can declare
            ' _760_348Row because every row here is typed.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Hook called whenever the table creates a row, which makes every row in this table a
            ' _760_348Row.
            Return New _760_348Row(builder)
        End Function

        Protected Overloads Overrides Function GetRowType() As Type
            ' Tells the DataTable which row type to use when it creates typed row arrays.
            Return GetType(_760_348Row)
        End Function

        Public Overloads Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, _
                ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_348Row
            ' Rows.Find matches against the PrimaryKey set by the unique constraint, so the values
            ' must follow its column order. No match returns Nothing, a wrong value count throws
            ' ArgumentException, and a table with no PrimaryKey throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_348Row)
        End Function

    End Class

#End Region

#Region " Row "

    ''' <summary>
    ''' Typed row: each property forwards to the DataRowBase helpers using the column cached on the
    ''' owning table, and coded Int16 setters filter values before storing them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_348Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning typed table, fixed at construction and used by every property to reach its
        ''' column.
        ''' </summary>
        Private dt760_348 As _760_348DataTable


        ''' <summary>
        ''' Caches the owning table so the properties can reach bridator column references. Rows only
        ''' come from NewRowFromBuilder, so the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_348 = CType(Me.Table, _760_348DataTable)
        End Sub


        ''' <summary>
        ''' String properties pass straight through to the base helpers; any length limit comes from
        ''' the column's MaxLength when the value is stored.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(dt760_348.FLAGColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.FLAGColumn, Value)
            End Set
        End Property


        Public Property DatVar() As System.String
            Get
                Return GetFieldString(dt760_348.DatVarColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.DatVarColumn, Value)
            End Set
        End Property


        Public Property OraVar() As System.String
            Get
                Return GetFieldString(dt760_348.OraVarColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.OraVarColumn, Value)
            End Set
        End Property


        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(dt760_348.FlagEditColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.FlagEditColumn, Value)
            End Set
        End Property


        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(dt760_348.ChiavePadreDicColumn)
            End Get
            Set(ByVal Value As System.String)
                ' First of the five key columns. Changing it on an attached row rechecks the
                ' uniqueness of all five values together.
                SetField(dt760_348.ChiavePadreDicColumn, Value)
            End Set
        End Property


        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(dt760_348.ChiavePadreCustomColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.ChiavePadreCustomColumn, Value)
            End Set
        End Property


        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(dt760_348.ChiaveCustomColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.ChiaveCustomColumn, Value)
            End Set
        End Property


        Public Property ChiaveMov() As System.String
            Get
                Return GetFieldString(dt760_348.ChiaveMovColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.ChiaveMovColumn, Value)
            End Set
        End Property


        Public Property CodRegBase() As System.String
            Get
                Return GetFieldString(dt760_348.CodRegBaseColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.CodRegBaseColumn, Value)
            End Set
        End Property


        Public Property Quadro() As System.Int16
            Get
                ' Reads go through GetFieldShort with no code check, so a value loaded from data
                ' comes back as stored even if the setter would refuse it.
                Return GetFieldShort(dt760_348.QuadroColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' An unlisted value is not stored. A message box is shown and the setter returns
                ' normally, so the column keeps bridator previous value and the caller gets no
                ' exception. The same rule applies to every coded field below.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Quadro della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.QuadroColumn, Value)
                End If
            End Set
        End Property


        Public Property TipoNorma() As System.Int16
            Get
                Return GetFieldShort(dt760_348.TipoNormaColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' A value is accepted when its text occurs in the pipe-separated list. For
                ' example, 4 becomes "4", is found, and is stored; 7 becomes "7", is not found,
                ' and only the message appears.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoNorma della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.TipoNormaColumn, Value)
                End If
            End Set
        End Property


        Public Property Anno() As System.String
            Get
                Return GetFieldString(dt760_348.AnnoColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.AnnoColumn, Value)
            End Set
        End Property


        Public Property Numero() As System.String
            Get
                Return GetFieldString(dt760_348.NumeroColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.NumeroColumn, Value)
            End Set
        End Property


        Public Property Articolo() As System.String
            Get
                Return GetFieldString(dt760_348.ArticoloColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.ArticoloColumn, Value)
            End Set
        End Property


        Public Property Estensione() As System.Int16
            Get
                Return GetFieldShort(dt760_348.EstensioneColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' The list covers 0 through 31. For 15 the text "15" is found and stored; for 32
                ' or -1 the text is not in the list, so the field keeps its value.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Estensione della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.EstensioneColumn, Value)
                End If
            End Set
        End Property


        Public Property Comma_Num() As System.String
            Get
                Return GetFieldString(dt760_348.Comma_NumColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.Comma_NumColumn, Value)
            End Set
        End Property


        Public Property Comma_Est() As System.Int16
            Get
                Return GetFieldShort(dt760_348.Comma_EstColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same 0 to 31 list as Estensione.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|21|22|23|24|25|26|27|28|29|30|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Comma_Est della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.Comma_EstColumn, Value)
                End If
            End Set
        End Property


        Public Property Comma_Let() As System.String
            Get
                Return GetFieldString(dt760_348.Comma_LetColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.Comma_LetColumn, Value)
            End Set
        End Property


        Public Property CodCar() As System.String
            Get
                Return GetFieldString(dt760_348.CodCarColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.CodCarColumn, Value)
            End Set
        End Property


        Public Property CodAtt() As System.String
            Get
                Return GetFieldString(dt760_348.CodAttColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.CodAttColumn, Value)
            End Set
        End Property


        Public Property Settore() As System.Int16
            Get
                Return GetFieldShort(dt760_348.SettoreColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' Codes 0 through 5, the same set as TipoNorma and TipoAiuto.
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Settore della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.SettoreColumn, Value)
                End If
            End Set
        End Property


        Public Property TipoSIEG() As System.Int16
            Get
                Return GetFieldShort(dt760_348.TipoSIEGColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' Codes 0 through 13; for example, 14 is refused with the message.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoSIEG della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.TipoSIEGColumn, Value)
                End If
            End Set
        End Property


        Public Property DataIni() As System.String
            Get
                Return GetFieldString(dt760_348.DataIniColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.DataIniColumn, Value)
            End Set
        End Property


        Public Property DataFin() As System.String
            Get
                Return GetFieldString(dt760_348.DataFinColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.DataFinColumn, Value)
            End Set
        End Property


        Public Property CodReg() As System.String
            Get
                Return GetFieldString(dt760_348.CodRegColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.CodRegColumn, Value)
            End Set
        End Property


        Public Property CodCom() As System.String
            Get
                Return GetFieldString(dt760_348.CodComColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.CodComColumn, Value)
            End Set
        End Property


        Public Property TipologiaCosti() As System.Int16
            Get
                Return GetFieldShort(dt760_348.TipologiaCostiColumn)
            End Get
            Set(ByVal Value As System.Int16)
                ' The list skips 21 to 30: 20 and 31 are stored, while 25 is refused because "25"
                ' does not occur in the string.
                If Not "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15|16|17|18|19|20|31".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipologiaCosti della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.TipologiaCostiColumn, Value)
                End If
            End Set
        End Property


        Public Property CostiAgev() As System.Int64
            Get
                ' Int64 amount read through GetFieldlong; the overload below passes the same
                ' column along with its bolNegative flag.
                Return GetFieldlong(dt760_348.CostiAgevColumn)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(dt760_348.CostiAgevColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that hands bolNegative to the base helper; values are assigned
        ''' through the plain property.
        ''' </summary>
        Public ReadOnly Property CostiAgev(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(dt760_348.CostiAgevColumn, bolNegative)
            End Get
        End Property

        Public Property IntAiuto() As System.Decimal
            Get
                ' Decimal amount read through GetFieldDec, with a matching bolNegative overload
                ' below.
                Return GetFieldDec(dt760_348.IntAiutoColumn)
            End Get
            Set(ByVal Value As System.Decimal)
                SetField(dt760_348.IntAiutoColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart taking bolNegative, as for CostiAgev.
        ''' </summary>
        Public ReadOnly Property IntAiuto(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return GetFieldDec(dt760_348.IntAiutoColumn, bolNegative)
            End Get
        End Property

        Public Property ImpAiutoSpet() As System.Int64
            Get
                Return GetFieldlong(dt760_348.ImpAiutoSpetColumn)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(dt760_348.ImpAiutoSpetColumn, Value)
            End Set
        End Property

        ''' <summary>
        ''' Read-only counterpart taking bolNegative, as for CostiAgev.
        ''' </summary>
        Public ReadOnly Property ImpAiutoSpet(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return GetFieldlong(dt760_348.ImpAiutoSpetColumn, bolNegative)
            End Get
        End Property

        Public Property TipoAiuto() As System.Int16
            Get
                Return GetFieldShort(dt760_348.TipoAiutoColumn)
            End Get
            Set(ByVal Value As System.Int16)
                If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoAiuto della tabella 760_348", Value.ToString))
                Else
                    SetField(dt760_348.TipoAiutoColumn, Value)
                End If
            End Set
        End Property


        Public Property Sys_NumArc() As System.String
            Get
                ' Fifth key column. Changing it on an attached row rechecks the five-column
                ' uniqueness like the other key fields.
                Return GetFieldString(dt760_348.Sys_NumArcColumn)
            End Get
            Set(ByVal Value As System.String)
                SetField(dt760_348.Sys_NumArcColumn, Value)
            End Set
        End Property


        Public Property Sys_Identity() As System.Int32
            Get
                Return GetFieldInt(dt760_348.Sys_IdentityColumn)
            End Get
            Set(ByVal Value As System.Int32)
                ' Assigning replaces the auto-increment value. A value that duplicates another
                ' row's is not refused, since Sys_Identity is outside the unique constraint.
                SetField(dt760_348.Sys_IdentityColumn, Value)
            End Set
        End Property


        Public Property Sys_NumDic() As System.Int32
            Get
                Return GetFieldInt(dt760_348.Sys_NumDicColumn)
            End Get
            Set(ByVal Value As System.Int32)
                ' Must be set before the row is added, since the column disallows nulls and has no
                ' default.
                SetField(dt760_348.Sys_NumDicColumn, Value)
            End Set
        End Property


    End Class
#End Region

End Class
