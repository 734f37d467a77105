' Defines a strongly typed ADO.NET data set with one table, "760_050". It has a typed table class,
' which builds the columns and a five-column primary key, and a typed row class, whose properties
' read and write each cell through base-class helpers. The data set gets its table in one of two
' ways: InitClass creates it on plain construction, or it is rebuilt from a serialized XML schema.
' Either way, the private field dt760_050 and the table's column fields must point at the objects
' actually held in Tables and Columns. That is why Clone and the deserializing constructor call
' InitVars after the base copy or merge. Each row reaches its columns through a table reference
' cached when the row is built, so every row property depends on the table's column fields being
' set first.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports System.Diagnostics
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. Serializable, together with
''' the protected constructor that takes SerializationInfo, lets instances be rebuilt by binary
''' deserialization.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_050
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, returned by the _760_050 property. InitClass or
    ''' InitVars sets it, and it becomes Nothing when Tables holds no table named "760_050".
    ''' </summary>
    Private dt760_050 As _760_050DataTable

    ''' <summary>
    ''' Builds an empty data set whose table and columns exist at once, so _760_050 and the typed
    ''' row accessors can be used straight after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitClass()
    End Sub

    ''' <summary>
    ''' Deserializing constructor. A schema string sends control through the merge path, and a
    ''' missing one falls back to InitClass. Both paths then load the serialized data.
    ''' </summary>
    Protected Sub New(info As SerializationInfo, context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If strSchema IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' The typed table goes in empty under the same name before the merge, because the
            ' table-taking constructor copies only the name. Merge then finds it by name and, with
            ' MissingSchemaAction.Add, adds the schema's columns to it instead of creating a plain
            ' DataTable.
            If ds.Tables("760_050") IsNot Nothing Then Tables.Add(New _760_050DataTable(ds.Tables("760_050")))
            ' Name and constraint enforcement come from the schema, not from the defaults that
            ' InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            Merge(ds, False, MissingSchemaAction.Add)
            ' The columns exist only after Merge, so InitVars must run here. Without it, dt760_050
            ' and every column field would stay Nothing and each row accessor would fail.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches and reads the serialized row data into the tables prepared above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' A table named "760_050" that is not a _760_050DataTable makes the CType throw
    ''' InvalidCastException. A missing table leaves the field Nothing, and the table-level InitVars
    ''' is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_050 = CType(Tables("760_050"), _760_050DataTable)
        If dt760_050 IsNot Nothing Then dt760_050.InitVars()
    End Sub

    ''' <summary>
    ''' Called by the parameterless constructor and by deserialization when no schema was stored.
    ''' With EnforceConstraints set to True, the table's primary key is checked on each add and on
    ''' each change to a key column.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_050"

        Me.EnforceConstraints = True
        dt760_050 = New _760_050DataTable()
        Tables.Add(dt760_050)
    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations keeps the Tables and Relations
    ''' collections from being serialized as properties. The deserializing constructor rebuilds them
    ''' from the schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types with Is, so a subclass of objtype does not match. It returns
    ''' the first match in Tables order, or Nothing when none matches. For example,
    ''' GetType(_760_050DataTable) returns the one table, and GetType(DataTable) returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType Is objtype Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up. It is therefore correct only
    ''' after InitClass or InitVars has run for the current contents of Tables.
    ''' </summary>
    Public ReadOnly Property _760_050 As _760_050DataTable
        Get
            Return dt760_050
        End Get
    End Property

    ''' <summary>
    ''' The copy made by MyBase.Clone holds bridator own table objects. InitVars re-points the field
    ''' so that the copy's _760_050 property returns a table that is in the copy's own Tables.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies structure but not rows. The CType works because the base clone is
        ' created with this same runtime type.
        Dim cln As ds760_050 = CType(MyBase.Clone, ds760_050)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table "760_050". When the table is built from scratch, InitClass sets bridator column
    ''' fields. When it is built from an existing table or cloned, InitVars sets them.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_050DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' One field per column. InitClass sets them when it creates the columns, and InitVars sets
        ''' them when existing columns are looked up by name. The ...Column properties expose them,
        ''' and the row accessors go through those properties.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_R As DataColumn
        Private dcCodReg As DataColumn
        Private dcRegione As DataColumn
        Private dcBaseImp As DataColumn
        Private dcImposta As DataColumn
        Private dcCredImposta As DataColumn
        Private dcEccedenza As DataColumn
        Private dcEcceDiCui As DataColumn
        Private dcTotAcc As DataColumn
        Private dcTotAccDiCui As DataColumn
        Private dcDebito As DataColumn
        Private dcVersF24 As DataColumn
        Private dcVersInTeso As DataColumn
        Private dcCredito As DataColumn
        Private dcEcceVerSaldo As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCalcBaseImp As DataColumn
        Private dcAliManuale As DataColumn
        Private dcAliquota As DataColumn
        Private dcTotAccDovuti As DataColumn
        Private dcAgevTerr As DataColumn
        Private dcDebito_CodReg As DataColumn
        Private dcEccPrecDich As DataColumn
        Private dcEccOpStraord As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by the data set's InitClass. It builds all columns and the key, then sets the same
        ''' five base-class properties as the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_050")
            InitClass()
            NomeDataBase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the name from the argument, so no columns, constraints or rows are copied.
        ''' The caller must add columns itself (the data set does so with Merge) and then call
        ''' InitVars.
        ''' </summary>
        Friend Sub New(table As DataTable)
            MyBase.New(table.TableName)
            NomeDataBase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Columns are looked up by name. A name absent from the table leaves bridator field
        ''' Nothing, and the matching row property then fails when used. Call this again after
        ''' anything that replaces the column objects.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalc_R = Columns("Calc_R")
            dcCodReg = Columns("CodReg")
            dcRegione = Columns("Regione")
            dcBaseImp = Columns("BaseImp")
            dcImposta = Columns("Imposta")
            dcCredImposta = Columns("CredImposta")
            dcEccedenza = Columns("Eccedenza")
            dcEcceDiCui = Columns("EcceDiCui")
            dcTotAcc = Columns("TotAcc")
            dcTotAccDiCui = Columns("TotAccDiCui")
            dcDebito = Columns("Debito")
            dcVersF24 = Columns("VersF24")
            dcVersInTeso = Columns("VersInTeso")
            dcCredito = Columns("Credito")
            dcEcceVerSaldo = Columns("EcceVerSaldo")
            dcCalcolo = Columns("Calcolo")
            dcCalcBaseImp = Columns("CalcBaseImp")
            dcAliManuale = Columns("AliManuale")
            dcAliquota = Columns("Aliquota")
            dcTotAccDovuti = Columns("TotAccDovuti")
            dcAgevTerr = Columns("AgevTerr")
            dcDebito_CodReg = Columns("Debito_CodReg")
            dcEccPrecDich = Columns("EccPrecDich")
            dcEccOpStraord = Columns("EccOpStraord")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Column order here fixes each column's ordinal. String MaxLength values are enforced on
        ''' assignment: storing "AB" into FLAG, limited to 1, throws ArgumentException instead of
        ''' truncating.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' "PK" is only an extended property. DataColumn does not act on it, and the constraint
            ' at the end of this method is what defines the key. That key also includes Sys_NumArc
            ' and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' Calc_R, Calcolo, CalcBaseImp and AliManuale are the Short columns. Their row
            ' accessors use GetFieldShort and have no bolNegative overload.
            dcCalc_R = New DataColumn("Calc_R", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalc_R)
            dcCodReg = New DataColumn("CodReg", GetType(String), Nothing, MappingType.Element)
            dcCodReg.MaxLength = 2
            Columns.Add(dcCodReg)
            dcRegione = New DataColumn("Regione", GetType(String), Nothing, MappingType.Element)
            dcRegione.MaxLength = 25
            Columns.Add(dcRegione)
            ' The Long columns, starting here, each get a pair of row accessors: a read-write
            ' property and a read-only overload that takes bolNegative.
            dcBaseImp = New DataColumn("BaseImp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcBaseImp)
            dcImposta = New DataColumn("Imposta", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcImposta)
            dcCredImposta = New DataColumn("CredImposta", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcCredImposta)
            dcEccedenza = New DataColumn("Eccedenza", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEccedenza)
            dcEcceDiCui = New DataColumn("EcceDiCui", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEcceDiCui)
            dcTotAcc = New DataColumn("TotAcc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotAcc)
            dcTotAccDiCui = New DataColumn("TotAccDiCui", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotAccDiCui)
            dcDebito = New DataColumn("Debito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcDebito)
            dcVersF24 = New DataColumn("VersF24", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcVersF24)
            dcVersInTeso = New DataColumn("VersInTeso", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcVersInTeso)
            dcCredito = New DataColumn("Credito", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcCredito)
            dcEcceVerSaldo = New DataColumn("EcceVerSaldo", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEcceVerSaldo)
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcolo)
            dcCalcBaseImp = New DataColumn("CalcBaseImp", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcBaseImp)
            dcAliManuale = New DataColumn("AliManuale", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcAliManuale)
            ' Aliquota is the only Decimal column, so its accessors use GetFieldDec rather than
            ' GetFieldlong.
            dcAliquota = New DataColumn("Aliquota", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcAliquota)
            dcTotAccDovuti = New DataColumn("TotAccDovuti", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcTotAccDovuti)
            dcAgevTerr = New DataColumn("AgevTerr", GetType(String), Nothing, MappingType.Element)
            dcAgevTerr.MaxLength = 6
            Columns.Add(dcAgevTerr)
            dcDebito_CodReg = New DataColumn("Debito_CodReg", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcDebito_CodReg)
            dcEccPrecDich = New DataColumn("EccPrecDich", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEccPrecDich)
            dcEccOpStraord = New DataColumn("EccOpStraord", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcEccOpStraord)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 assigns the value when a row is created. On a
            ' fresh table the first New_760_050Row gets 1 and the second gets 2, even if the first
            ' is never added.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            ' Sys_NumDic has no default and no auto-increment. Each new row must have it set
            ' before Add_760_050Row, or the add throws NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this the primary key, which also makes the three key string
            ' columns and Sys_NumArc non-nullable. With constraints enforced, adding two rows with
            ' the same five values, such as "A1","B","C","X",1, throws ConstraintException.
            Constraints.Add(New UniqueConstraint("Uqc760_050",
                        New DataColumn() _
                        {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Every ...Column property returns the field set by InitClass or InitVars. Row accessors
        ''' use it both to reach the cell and to get the column name passed to the helpers.
        ''' </summary>
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property Calc_RColumn As DataColumn
            Get
                Return dcCalc_R
            End Get
        End Property

        Public ReadOnly Property CodRegColumn As DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        Public ReadOnly Property RegioneColumn As DataColumn
            Get
                Return dcRegione
            End Get
        End Property

        Public ReadOnly Property BaseImpColumn As DataColumn
            Get
                Return dcBaseImp
            End Get
        End Property

        Public ReadOnly Property ImpostaColumn As DataColumn
            Get
                Return dcImposta
            End Get
        End Property

        Public ReadOnly Property CredImpostaColumn As DataColumn
            Get
                Return dcCredImposta
            End Get
        End Property

        Public ReadOnly Property EccedenzaColumn As DataColumn
            Get
                Return dcEccedenza
            End Get
        End Property

        Public ReadOnly Property EcceDiCuiColumn As DataColumn
            Get
                Return dcEcceDiCui
            End Get
        End Property

        Public ReadOnly Property TotAccColumn As DataColumn
            Get
                Return dcTotAcc
            End Get
        End Property

        Public ReadOnly Property TotAccDiCuiColumn As DataColumn
            Get
                Return dcTotAccDiCui
            End Get
        End Property

        Public ReadOnly Property DebitoColumn As DataColumn
            Get
                Return dcDebito
            End Get
        End Property

        Public ReadOnly Property VersF24Column As DataColumn
            Get
                Return dcVersF24
            End Get
        End Property

        Public ReadOnly Property VersInTesoColumn As DataColumn
            Get
                Return dcVersInTeso
            End Get
        End Property

        Public ReadOnly Property CreditoColumn As DataColumn
            Get
                Return dcCredito
            End Get
        End Property

        Public ReadOnly Property EcceVerSaldoColumn As DataColumn
            Get
                Return dcEcceVerSaldo
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CalcBaseImpColumn As DataColumn
            Get
                Return dcCalcBaseImp
            End Get
        End Property

        Public ReadOnly Property AliManualeColumn As DataColumn
            Get
                Return dcAliManuale
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property TotAccDovutiColumn As DataColumn
            Get
                Return dcTotAccDovuti
            End Get
        End Property

        Public ReadOnly Property AgevTerrColumn As DataColumn
            Get
                Return dcAgevTerr
            End Get
        End Property

        Public ReadOnly Property Debito_CodRegColumn As DataColumn
            Get
                Return dcDebito_CodReg
            End Get
        End Property

        Public ReadOnly Property EccPrecDichColumn As DataColumn
            Get
                Return dcEccPrecDich
            End Get
        End Property

        Public ReadOnly Property EccOpStraordColumn As DataColumn
            Get
                Return dcEccOpStraord
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, which also counts rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Follows Rows order and includes rows marked Deleted. An index outside 0 to Count - 1
        ''' throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(index As Integer) As _760_050Row
            Get
                Return CType(Rows(index), _760_050Row)
            End Get
        End Property

        ''' <summary>
        ''' The reason matches the data set's Clone: the cloned table has bridator own column
        ''' objects, and InitVars re-binds the column fields to them.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_050DataTable = CType(MyBase.Clone, _760_050DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it is not in Rows, and bridator key is not checked until
        ''' Add_760_050Row.
        ''' </summary>
        Public Function New_760_050Row() As _760_050Row
            ' The cast holds because NewRow builds its row through NewRowFromBuilder below.
            Return CType(NewRow, _760_050Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out immediately instead of marking it Deleted, so no Deleted
        ''' row remains for change tracking to report later.
        ''' </summary>
        Public Sub Remove_760_050Row(row As _760_050Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws ConstraintException on a duplicate key and NoNullAllowedException when a
        ''' non-nullable column such as Sys_NumDic is empty. A row that already belongs to a table
        ''' throws ArgumentException.
        ''' </summary>
        Public Sub Add_760_050Row(row As _760_050Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table. Items come back typed as Object and are
        ''' _760_050Row instances.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The base DataTable creates its rows through this override, whether from NewRow, a load
        ''' or a merge. That is why the casts to _760_050Row in Item, New_760_050Row and FindByKey
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _760_050Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use when it builds row arrays, as in Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_050Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs the values in the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. For example, FindByKey("A1","B","C","X",1) finds
        ''' the row added with those values and returns Nothing when none matches.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Integer) As _760_050Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_050Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads the cell through Me(column) and hands it, with the column
    ''' name, to a DataRowBase helper chosen by the column's type.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_050Row
        Inherits DataRowBase

        Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            ' Table is supplied by the builder. Rows built through _760_050DataTable carry that
            ' type, and caching it here spares every accessor a cast.
            dt760_050 = CType(Table, _760_050DataTable)
        End Sub

        Private dt760_050 As _760_050DataTable

        ''' <summary>
        ''' String accessor pattern, repeated for every String column: GetFieldString on read,
        ''' SetField on write. Whatever reaches the cell is still limited by the column's MaxLength,
        ''' here 1.
        ''' </summary>
        Public Property FLAG As String
            Get
                Return GetFieldString(Me(dt760_050.FLAGColumn), dt760_050.FLAGColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.FLAGColumn), value, dt760_050.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar As String
            Get
                Return GetFieldString(Me(dt760_050.DatVarColumn), dt760_050.DatVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.DatVarColumn), value, dt760_050.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar As String
            Get
                Return GetFieldString(Me(dt760_050.OraVarColumn), dt760_050.OraVarColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.OraVarColumn), value, dt760_050.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit As String
            Get
                Return GetFieldString(Me(dt760_050.FlagEditColumn), dt760_050.FlagEditColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.FlagEditColumn), value, dt760_050.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First of the key columns. Changing it on a row already in the table re-checks the
        ''' five-column key, so producing a duplicate throws ConstraintException.
        ''' </summary>
        Public Property ChiavePadreDic As String
            Get
                Return GetFieldString(Me(dt760_050.ChiavePadreDicColumn), dt760_050.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.ChiavePadreDicColumn), value, dt760_050.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom As String
            Get
                Return GetFieldString(Me(dt760_050.ChiavePadreCustomColumn), dt760_050.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.ChiavePadreCustomColumn), value, dt760_050.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom As String
            Get
                Return GetFieldString(Me(dt760_050.ChiaveCustomColumn), dt760_050.ChiaveCustomColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.ChiaveCustomColumn), value, dt760_050.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short accessor pattern: GetFieldShort on read, and no bolNegative overload.
        ''' </summary>
        Public Property Calc_R As Short
            Get
                Return GetFieldShort(Me(dt760_050.Calc_RColumn), dt760_050.Calc_RColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_050.Calc_RColumn), value, dt760_050.Calc_RColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg As String
            Get
                Return GetFieldString(Me(dt760_050.CodRegColumn), dt760_050.CodRegColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.CodRegColumn), value, dt760_050.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property Regione As String
            Get
                Return GetFieldString(Me(dt760_050.RegioneColumn), dt760_050.RegioneColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.RegioneColumn), value, dt760_050.RegioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long accessor pattern. The parameterless getter passes False as the third GetFieldlong
        ''' argument, so BaseImp and BaseImp(False) return the same value.
        ''' </summary>
        Public Property BaseImp As Long
            Get
                Return GetFieldlong(Me(dt760_050.BaseImpColumn), dt760_050.BaseImpColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.BaseImpColumn), value, dt760_050.BaseImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload with the same name, which passes the caller's bolNegative through.
        ''' Writes go only through the parameterless property.
        ''' </summary>
        Public ReadOnly Property BaseImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.BaseImpColumn), dt760_050.BaseImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Imposta As Long
            Get
                Return GetFieldlong(Me(dt760_050.ImpostaColumn), dt760_050.ImpostaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.ImpostaColumn), value, dt760_050.ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Imposta(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.ImpostaColumn), dt760_050.ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredImposta As Long
            Get
                Return GetFieldlong(Me(dt760_050.CredImpostaColumn), dt760_050.CredImpostaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.CredImpostaColumn), value, dt760_050.CredImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredImposta(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.CredImpostaColumn), dt760_050.CredImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Eccedenza As Long
            Get
                Return GetFieldlong(Me(dt760_050.EccedenzaColumn), dt760_050.EccedenzaColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.EccedenzaColumn), value, dt760_050.EccedenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Eccedenza(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.EccedenzaColumn), dt760_050.EccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EcceDiCui As Long
            Get
                Return GetFieldlong(Me(dt760_050.EcceDiCuiColumn), dt760_050.EcceDiCuiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.EcceDiCuiColumn), value, dt760_050.EcceDiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EcceDiCui(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.EcceDiCuiColumn), dt760_050.EcceDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAcc As Long
            Get
                Return GetFieldlong(Me(dt760_050.TotAccColumn), dt760_050.TotAccColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.TotAccColumn), value, dt760_050.TotAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAcc(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.TotAccColumn), dt760_050.TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAccDiCui As Long
            Get
                Return GetFieldlong(Me(dt760_050.TotAccDiCuiColumn), dt760_050.TotAccDiCuiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.TotAccDiCuiColumn), value, dt760_050.TotAccDiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccDiCui(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.TotAccDiCuiColumn), dt760_050.TotAccDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern as BaseImp. Debito(False) equals Debito, and only Debito(True) can
        ''' differ.
        ''' </summary>
        Public Property Debito As Long
            Get
                Return GetFieldlong(Me(dt760_050.DebitoColumn), dt760_050.DebitoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.DebitoColumn), value, dt760_050.DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debito(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.DebitoColumn), dt760_050.DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VersF24 As Long
            Get
                Return GetFieldlong(Me(dt760_050.VersF24Column), dt760_050.VersF24Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.VersF24Column), value, dt760_050.VersF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VersF24(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.VersF24Column), dt760_050.VersF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VersInTeso As Long
            Get
                Return GetFieldlong(Me(dt760_050.VersInTesoColumn), dt760_050.VersInTesoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.VersInTesoColumn), value, dt760_050.VersInTesoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VersInTeso(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.VersInTesoColumn), dt760_050.VersInTesoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Credito As Long
            Get
                Return GetFieldlong(Me(dt760_050.CreditoColumn), dt760_050.CreditoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.CreditoColumn), value, dt760_050.CreditoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Credito(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.CreditoColumn), dt760_050.CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EcceVerSaldo As Long
            Get
                Return GetFieldlong(Me(dt760_050.EcceVerSaldoColumn), dt760_050.EcceVerSaldoColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.EcceVerSaldoColumn), value, dt760_050.EcceVerSaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EcceVerSaldo(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.EcceVerSaldoColumn), dt760_050.EcceVerSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads like the other Short columns. Only the setter below adds a check.
        ''' </summary>
        Public Property Calcolo As Short
            Get
                Return GetFieldShort(Me(dt760_050.CalcoloColumn), dt760_050.CalcoloColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Accepts a value only if its text occurs inside "0|1", which for a Short leaves
                ' just 0 and 1: 2 gives "2" and -1 gives "-1", and neither is found. A rejected
                ' value shows a message box and returns without storing or throwing, so the cell
                ' keeps its old value.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox($"Il valore {value.ToString} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_050")

                Else
                    SetField(Me(dt760_050.CalcoloColumn), value, dt760_050.CalcoloColumn.ColumnName)

                End If

            End Set
        End Property

        Public Property CalcBaseImp As Short
            Get
                Return GetFieldShort(Me(dt760_050.CalcBaseImpColumn), dt760_050.CalcBaseImpColumn.ColumnName)
            End Get
            Set(value As Short)
                ' Unlike Calcolo, stored with no range check.
                SetField(Me(dt760_050.CalcBaseImpColumn), value, dt760_050.CalcBaseImpColumn.ColumnName)
            End Set
        End Property

        Public Property AliManuale As Short
            Get
                Return GetFieldShort(Me(dt760_050.AliManualeColumn), dt760_050.AliManualeColumn.ColumnName)
            End Get
            Set(value As Short)
                SetField(Me(dt760_050.AliManualeColumn), value, dt760_050.AliManualeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal counterpart of the Long pattern. The parameterless getter passes False to
        ''' GetFieldDec, and the overload below passes the caller's flag.
        ''' </summary>
        Public Property Aliquota As Decimal
            Get
                Return GetFieldDec(Me(dt760_050.AliquotaColumn), dt760_050.AliquotaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                SetField(Me(dt760_050.AliquotaColumn), value, dt760_050.AliquotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_050.AliquotaColumn), dt760_050.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAccDovuti As Long
            Get
                Return GetFieldlong(Me(dt760_050.TotAccDovutiColumn), dt760_050.TotAccDovutiColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.TotAccDovutiColumn), value, dt760_050.TotAccDovutiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotAccDovuti(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.TotAccDovutiColumn), dt760_050.TotAccDovutiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column with MaxLength 6, handled like FLAG.
        ''' </summary>
        Public Property AgevTerr As String
            Get
                Return GetFieldString(Me(dt760_050.AgevTerrColumn), dt760_050.AgevTerrColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.AgevTerrColumn), value, dt760_050.AgevTerrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Long pattern. The column is separate from CodReg, a String limited to 2 characters,
        ''' and the two are not linked by any code here.
        ''' </summary>
        Public Property Debito_CodReg As Long
            Get
                Return GetFieldlong(Me(dt760_050.Debito_CodRegColumn), dt760_050.Debito_CodRegColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.Debito_CodRegColumn), value, dt760_050.Debito_CodRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debito_CodReg(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.Debito_CodRegColumn), dt760_050.Debito_CodRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccPrecDich As Long
            Get
                Return GetFieldlong(Me(dt760_050.EccPrecDichColumn), dt760_050.EccPrecDichColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.EccPrecDichColumn), value, dt760_050.EccPrecDichColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccPrecDich(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.EccPrecDichColumn), dt760_050.EccPrecDichColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccOpStraord As Long
            Get
                Return GetFieldlong(Me(dt760_050.EccOpStraordColumn), dt760_050.EccOpStraordColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_050.EccOpStraordColumn), value, dt760_050.EccOpStraordColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the read-only overloads. Sys_NumArc, Sys_Identity and Sys_NumDic below have
        ''' none.
        ''' </summary>
        Public ReadOnly Property EccOpStraord(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_050.EccOpStraordColumn), dt760_050.EccOpStraordColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Part of the primary key and non-nullable through it, with MaxLength 3. It must be set
        ''' before the row is added, and changing it later re-checks uniqueness.
        ''' </summary>
        Public Property Sys_NumArc As String
            Get
                Return GetFieldString(Me(dt760_050.Sys_NumArcColumn), dt760_050.Sys_NumArcColumn.ColumnName)
            End Get
            Set(value As String)
                SetField(Me(dt760_050.Sys_NumArcColumn), value, dt760_050.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by auto-increment when the row is created. Setting it by hand to a value
        ''' that, with the other four key values, matches another row in the table throws
        ''' ConstraintException.
        ''' </summary>
        Public Property Sys_Identity As Integer
            Get
                Return GetFieldInt(Me(dt760_050.Sys_IdentityColumn), dt760_050.Sys_IdentityColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt760_050.Sys_IdentityColumn), value, dt760_050.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Required on every row before it is added, since its column disallows DBNull and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic As Integer
            Get
                Return GetFieldInt(Me(dt760_050.Sys_NumDicColumn), dt760_050.Sys_NumDicColumn.ColumnName)
            End Get
            Set(value As Integer)
                SetField(Me(dt760_050.Sys_NumDicColumn), value, dt760_050.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
