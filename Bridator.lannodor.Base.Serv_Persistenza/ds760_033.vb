' Holds a typed ADO.NET DataSet with one table named 760_033 and that table's typed row, giving
' named, typed access to a fixed set of String, Int16, Int32, Int64 and Decimal columns. A fresh
' DataSet builds the table through InitClass. A deserialized one rebuilds it from an XML schema
' plus a merge, and then InitVars rebinds the cached table field. The table class keeps one
' private field per column, filled by its own InitClass or InitVars, and every row property reads
' and writes through those fields via the row's cached table reference. Any path that brings
' columns in other than InitClass, such as a merge or a clone, must therefore be followed by
' InitVars, or the cached fields keep pointing at Nothing or at another table's columns.
Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected (info, context) constructor lets the DataSet go through
''' binary serialization. DebuggerStepThrough makes the debugger step over all of this code, so a
''' breakpoint is needed to stop inside it.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_033
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single table, so the _760_033 property needs no name lookup. It is
    ''' set only by InitClass or InitVars and goes stale if the Tables collection is changed some
    ''' other way.
    ''' </summary>
    Private dt760_033 As _760_033DataTable

    ''' <summary>
    ''' Fresh construction: the base DataSet is built first, then InitClass adds the empty typed
    ''' table with its full column schema.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, reached only through the serialization machinery. It takes one
    ''' of two paths: it rebuilds from a serialized schema when one is present, and otherwise from
    ''' scratch. Both paths end in GetSerializationData, which receives the rest of the payload.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' SerializationInfo.GetValue throws a SerializationException when the payload has no
        ' "XmlSchema" entry at all. Only an entry that is present but holds Nothing leads to the
        ' InitClass branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table is built from the schema's table through New(table), which copies
            ' only the name. If the schema lacks a table named 760_033, no table is added here and
            ' the merge below brings the schema's tables in as they are.
            If Not (ds.Tables("760_033") Is Nothing) Then
                Me.Tables.Add(New _760_033DataTable(ds.Tables("760_033")))
            End If
            ' The name and the constraint setting are taken from the serialized schema, not from
            ' InitClass. A deserialized copy therefore keeps whatever DataSetName and
            ' EnforceConstraints it was sent with.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies the serialized columns and constraints into the typed
            ' table, which has none of bridator own yet. Passing False for preserveChanges lets the
            ' incoming values overwrite.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Needed because the merge, not InitClass, created the columns. Without it dt760_033
            ' would be Nothing and every row property would fail.
            InitVars()
        Else
            ' No schema in the payload: the table is built exactly as in the public constructor.
            InitClass()
        End If
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' This rebinds the typed table field and bridator column fields after the tables were filled other
    ''' than by InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) returns Nothing when no table has that name. The assignment narrows
        ' DataTable to the typed table and throws InvalidCastException if a plain DataTable holds
        ' that name.
        dt760_033 = Me.Tables("760_033")
        ' When the table is missing, dt760_033 stays Nothing, and so does the _760_033 property.
        If Not dt760_033 Is Nothing Then
            dt760_033.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        ' EnforceConstraints True makes the unique constraint built in the table's InitClass apply
        ' at once, so adding a row with a duplicate key raises a ConstraintException.
        Me.DataSetName = "ds760_033"
        Me.EnforceConstraints = True

        dt760_033 = New _760_033DataTable()
        Me.Tables.Add(dt760_033)
    End Sub

    ''' <summary>
    ''' Keeps the Tables collection out of this DataSet's property serialization. The typed
    ''' constructors recreate the table themselves through InitClass or the schema merge.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise left out. This DataSet defines none of bridator own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Walks Tables and returns the first table whose runtime type equals objtype exactly, so a
    ''' subclass or base type does not match. For example, GetType(_760_033DataTable) returns the
    ''' single typed table, and any other type returns Nothing. The match is converted implicitly to
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return dt
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup. After a merge or any manual change to Tables,
    ''' call InitVars first.
    ''' </summary>
    Public ReadOnly Property _760_033() As _760_033DataTable
        Get
            Return dt760_033
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies the schema, without rows, into a new instance of this class, which
        ' is then narrowed to ds760_033. Its cached field still has to be pointed at the copy's
        ' own table.
        Dim objDS As ds760_033 = MyBase.Clone()
        ' Without this the clone's dt760_033 would be Nothing or would still refer to the
        ' original's table.
        objDS.InitVars()
        Return objDS
    End Function

    ''' <summary>
    ''' Typed table for 760_033. It owns the column schema, caches each DataColumn in a field for
    ''' the row properties, and makes the table produce _760_033Row instances. Implementing
    ''' IEnumerable lets callers use For Each over the table directly.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_033DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column, read by the row properties through the ...Column getters. Each
        ''' must refer to a column of this very table instance, which is why Clone and the merge
        ''' path call InitVars.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadreDic As System.Data.DataColumn
        Private dcChiavePadreCustom As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcCalcolo As System.Data.DataColumn
        Private dcCodZFU As System.Data.DataColumn
        Private dcPerImp As System.Data.DataColumn
        Private dcDip As System.Data.DataColumn
        Private dcReddZFU As System.Data.DataColumn
        Private dcLimMaxAgev As System.Data.DataColumn
        Private dcPercAgev As System.Data.DataColumn
        Private dcCalcReddFruito As System.Data.DataColumn
        Private dcReddFruito As System.Data.DataColumn
        Private dcCodFis As System.Data.DataColumn
        Private dcAmmAgev As System.Data.DataColumn
        Private dcAmmUtAcc As System.Data.DataColumn
        Private dcDifferenza As System.Data.DataColumn
        Private dcDiCuiRF As System.Data.DataColumn
        Private dcDiCuiRH As System.Data.DataColumn
        Private dcCalcEccSaldoF24 As System.Data.DataColumn
        Private dcEccSaldoF24 As System.Data.DataColumn
        Private dcAmmAgevolazione As System.Data.DataColumn
        Private dcEccVersSaldo As System.Data.DataColumn
        Private dcDiffSeguito As System.Data.DataColumn
        Private dcDiffDaVersare As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' The normal constructor: InitClass builds every column and the unique key before the
        ''' header properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_033")
            Me.InitClass()
            '<TableManagerhdr>
            Me.NomeDatabase = "BNSTUDIO-2023"
            ' The same header values are set in New(table). Keep the two constructors in step when
            ' changing them.
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            '</TableManagerhdr>
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' This constructor takes only the table name from its argument and does not call
            ' InitClass. The table starts with no columns and no key, and all column fields stay
            ' Nothing until a merge adds columns and InitVars rebinds them.
            MyBase.New(table.TableName)
            '<TableManagerhdr>
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
            '</TableManagerhdr>
        End Sub

        ''' <summary>
        ''' This rebinds the column fields by name after the columns have come from somewhere other
        ''' than InitClass, as with a merge or a clone. The names must match InitClass exactly. A
        ''' missing column leaves bridator field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            ' Lookups are by column name, so the order here does not matter, but each name must be
            ' spelled exactly as in InitClass.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalcolo = Me.Columns("Calcolo")
            dcCodZFU = Me.Columns("CodZFU")
            dcPerImp = Me.Columns("PerImp")
            dcDip = Me.Columns("Dip")
            dcReddZFU = Me.Columns("ReddZFU")
            dcLimMaxAgev = Me.Columns("LimMaxAgev")
            dcPercAgev = Me.Columns("PercAgev")
            dcCalcReddFruito = Me.Columns("CalcReddFruito")
            dcReddFruito = Me.Columns("ReddFruito")
            dcCodFis = Me.Columns("CodFis")
            dcAmmAgev = Me.Columns("AmmAgev")
            dcAmmUtAcc = Me.Columns("AmmUtAcc")
            dcDifferenza = Me.Columns("Differenza")
            dcDiCuiRF = Me.Columns("DiCuiRF")
            dcDiCuiRH = Me.Columns("DiCuiRH")
            dcCalcEccSaldoF24 = Me.Columns("CalcEccSaldoF24")
            dcEccSaldoF24 = Me.Columns("EccSaldoF24")
            dcAmmAgevolazione = Me.Columns("AmmAgevolazione")
            dcEccVersSaldo = Me.Columns("EccVersSaldo")
            dcDiffSeguito = Me.Columns("DiffSeguito")
            dcDiffDaVersare = Me.Columns("DiffDaVersare")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' This builds the fixed schema. MaxLength is enforced on assignment, so a string longer
        ''' than the limit raises an ArgumentException. For example, a 12-character CodFis fails
        ''' against bridator limit of 11.
        ''' </summary>
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the column ordinals. Code that reads cells
            ' by index depends on it. FLAG holds at most one character.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            ' DatVar and OraVar are strings of at most 6 and 4 characters.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker stored on the column. The key that is
            ' actually enforced is the unique constraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadreCustom and ChiaveCustom allow at most 3 characters each, and
            ' ChiavePadreDic at most 4.
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            ' Numeric columns take no MaxLength. Their range comes from the type: Int16 holds
            ' -32768 to 32767, so a larger value fails when the row property converts it.
            dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcCodZFU = New System.Data.DataColumn("CodZFU", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodZFU.MaxLength = 2
            Me.Columns.Add(dcCodZFU)
            dcPerImp = New System.Data.DataColumn("PerImp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPerImp)
            dcDip = New System.Data.DataColumn("Dip", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDip)
            ' The amount columns from here on are Int64. Each has a second row property that
            ' passes an extra flag to the read helper.
            dcReddZFU = New System.Data.DataColumn("ReddZFU", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddZFU)
            dcLimMaxAgev = New System.Data.DataColumn("LimMaxAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcLimMaxAgev)
            ' PercAgev is the only Decimal column, and it also has the flagged read overload.
            dcPercAgev = New System.Data.DataColumn("PercAgev", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcPercAgev)
            dcCalcReddFruito = New System.Data.DataColumn("CalcReddFruito", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcReddFruito)
            dcReddFruito = New System.Data.DataColumn("ReddFruito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcReddFruito)
            ' CodFis has the largest string limit in the table, 11 characters.
            dcCodFis = New System.Data.DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            Me.Columns.Add(dcCodFis)
            dcAmmAgev = New System.Data.DataColumn("AmmAgev", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmAgev)
            dcAmmUtAcc = New System.Data.DataColumn("AmmUtAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmUtAcc)
            dcDifferenza = New System.Data.DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDifferenza)
            dcDiCuiRF = New System.Data.DataColumn("DiCuiRF", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiRF)
            dcDiCuiRH = New System.Data.DataColumn("DiCuiRH", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiCuiRH)
            dcCalcEccSaldoF24 = New System.Data.DataColumn("CalcEccSaldoF24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcEccSaldoF24)
            dcEccSaldoF24 = New System.Data.DataColumn("EccSaldoF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccSaldoF24)
            dcAmmAgevolazione = New System.Data.DataColumn("AmmAgevolazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAmmAgevolazione)
            dcEccVersSaldo = New System.Data.DataColumn("EccVersSaldo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcEccVersSaldo)
            dcDiffSeguito = New System.Data.DataColumn("DiffSeguito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiffSeguito)
            dcDiffDaVersare = New System.Data.DataColumn("DiffDaVersare", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDiffDaVersare)
            ' Sys_NumArc, at most 3 characters, is the fourth column of the unique key.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1 numbers new rows per table instance: the first
            ' NewRow gets 1, the next 2, and so on. This keeps rows with the same four other key
            ' values distinct.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Null is refused, so Sys_Identity always carries a value, whether generated or
            ' loaded.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic refuses null and has no default. A new row must get a value before
            ' Rows.Add, or Add raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            ' After this column, one unique constraint is built over ChiavePadreDic,
            ' ChiavePadreCustom, ChiaveCustom, Sys_NumArc and Sys_Identity with isPrimaryKey True,
            ' which makes them the table's primary key in that order. Sys_NumDic is not part of
            ' it. For example, rows with keys ("0001","A","B","001",1) and
            ' ("0001","A","B","001",2) may coexist, but a second row with identity 1 cannot.
            Me.Columns.Add(dcSys_NumDic)

            '<TableManagerUC>
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_033", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
            '</TableManagerUC>

        End Sub

        ''' <summary>
        ''' This and the getters below hand out the cached column fields. They return Nothing until
        ''' InitClass or InitVars has run, as on a table built through New(table) before its columns
        ''' arrive.
        ''' </summary>
        Public ReadOnly Property [FLAGColumn]() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property [DatVarColumn]() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property [OraVarColumn]() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property [FlagEditColumn]() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property [ChiavePadreDicColumn]() As System.Data.DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property [ChiavePadreCustomColumn]() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property [ChiaveCustomColumn]() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property [CalcoloColumn]() As System.Data.DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property [CodZFUColumn]() As System.Data.DataColumn
            Get
                Return dcCodZFU
            End Get
        End Property

        Public ReadOnly Property [PerImpColumn]() As System.Data.DataColumn
            Get
                Return dcPerImp
            End Get
        End Property

        Public ReadOnly Property [DipColumn]() As System.Data.DataColumn
            Get
                Return dcDip
            End Get
        End Property

        Public ReadOnly Property [ReddZFUColumn]() As System.Data.DataColumn
            Get
                Return dcReddZFU
            End Get
        End Property

        Public ReadOnly Property [LimMaxAgevColumn]() As System.Data.DataColumn
            Get
                Return dcLimMaxAgev
            End Get
        End Property

        Public ReadOnly Property [PercAgevColumn]() As System.Data.DataColumn
            Get
                Return dcPercAgev
            End Get
        End Property

        Public ReadOnly Property [CalcReddFruitoColumn]() As System.Data.DataColumn
            Get
                Return dcCalcReddFruito
            End Get
        End Property

        Public ReadOnly Property [ReddFruitoColumn]() As System.Data.DataColumn
            Get
                Return dcReddFruito
            End Get
        End Property

        Public ReadOnly Property [CodFisColumn]() As System.Data.DataColumn
            Get
                Return dcCodFis
            End Get
        End Property

        Public ReadOnly Property [AmmAgevColumn]() As System.Data.DataColumn
            Get
                Return dcAmmAgev
            End Get
        End Property

        Public ReadOnly Property [AmmUtAccColumn]() As System.Data.DataColumn
            Get
                Return dcAmmUtAcc
            End Get
        End Property

        Public ReadOnly Property [DifferenzaColumn]() As System.Data.DataColumn
            Get
                Return dcDifferenza
            End Get
        End Property

        Public ReadOnly Property [DiCuiRFColumn]() As System.Data.DataColumn
            Get
                Return dcDiCuiRF
            End Get
        End Property

        Public ReadOnly Property [DiCuiRHColumn]() As System.Data.DataColumn
            Get
                Return dcDiCuiRH
            End Get
        End Property

        Public ReadOnly Property [CalcEccSaldoF24Column]() As System.Data.DataColumn
            Get
                Return dcCalcEccSaldoF24
            End Get
        End Property

        Public ReadOnly Property [EccSaldoF24Column]() As System.Data.DataColumn
            Get
                Return dcEccSaldoF24
            End Get
        End Property

        Public ReadOnly Property [AmmAgevolazioneColumn]() As System.Data.DataColumn
            Get
                Return dcAmmAgevolazione
            End Get
        End Property

        Public ReadOnly Property [EccVersSaldoColumn]() As System.Data.DataColumn
            Get
                Return dcEccVersSaldo
            End Get
        End Property

        Public ReadOnly Property [DiffSeguitoColumn]() As System.Data.DataColumn
            Get
                Return dcDiffSeguito
            End Get
        End Property

        Public ReadOnly Property [DiffDaVersareColumn]() As System.Data.DataColumn
            Get
                Return dcDiffDaVersare
            End Get
        End Property

        Public ReadOnly Property [Sys_NumArcColumn]() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property [Sys_IdentityColumn]() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property [Sys_NumDicColumn]() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until AcceptChanges, so this can exceed the
        ''' number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at that position, narrowed to the typed row. The cast holds because
        ''' NewRowFromBuilder makes every row of this table a _760_033Row. An index outside 0 to
        ''' Count - 1 raises an exception from the row collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_033Row
            Get
                Return Me.Rows(index)
            End Get
        End Property

        ''' <summary>
        ''' The copy gets new column objects. Without InitVars bridator fields would not refer to bridator own
        ''' columns, and the row properties on the clone would read the wrong columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim obj760_033 As _760_033DataTable = MyBase.Clone()
            obj760_033.InitVars()
            Return obj760_033
        End Function
        ''' <summary>
        ''' Creates a detached typed row that already carries the next Sys_Identity value. It is not
        ''' in the table until Add_760_033Row is called, and Sys_NumDic must be set before that.
        ''' </summary>
        Public Function New_760_033Row() As _760_033Row
            Return CType(Me.NewRow, _760_033Row)
        End Function

        Public Sub Remove_760_033Row(ByVal row As _760_033Row)
            ' Rows.Remove deletes the row and accepts that change at once. The table keeps no
            ' trace of the removal, unlike calling Delete on the row.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_033Row(ByVal row As _760_033Row)
            ' Adding applies the table's rules at this point: a null Sys_NumDic, an over-long
            ' string or a duplicate five-column key raises an exception, and the row is not added.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the live row collection, so rows marked Deleted are included. Each item
            ' comes back as Object and needs a cast to _760_033Row.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called by the base DataTable for every row it creates, through NewRow or while loading.
        ''' This is what makes every row of this table a _760_033Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_033Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row class this table produces.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_033Row)
        End Function

        ''' <summary>
        ''' Rows.Find needs a primary key, and only the unique constraint built in InitClass
        ''' supplies one. Pass the values in that constraint's column order. It returns Nothing when
        ''' no row matches. A table built through New(table) gets bridator key only from the merged
        ''' schema.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_033Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_033Row)
        End Function

    End Class

    ''' <summary>
    ''' This is the typed row. Each property reads and writes bridator column through the table's cached
    ''' column fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_033Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, taken once at construction and used by every property to reach its
        ''' cached column fields.
        ''' </summary>
        Private dt760_033 As _760_033DataTable

        ''' <summary>
        ''' Only the DataTable supplies a DataRowBuilder, through NewRowFromBuilder, so rows are
        ''' never created directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is narrowed implicitly to the typed table. This holds because only
            ' _760_033DataTable builds these rows.
            Me.dt760_033 = Me.Table
        End Sub
        ''' <summary>
        ''' Every property below has this shape: the getter passes the cell, read through the
        ''' table's cached column, and the column name to the base helper for its type. The setter
        ''' passes the cell, the new value and the column name to SetField.
        ''' </summary>
        Public Property [FLAG]() As String
            Get
                Return GetFieldString(Me(dt760_033.FLAGColumn), dt760_033.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.FLAGColumn), value, dt760_033.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property [DatVar]() As String
            Get
                Return GetFieldString(Me(dt760_033.DatVarColumn), dt760_033.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.DatVarColumn), value, dt760_033.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property [OraVar]() As String
            Get
                Return GetFieldString(Me(dt760_033.OraVarColumn), dt760_033.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.OraVarColumn), value, dt760_033.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property [FlagEdit]() As String
            Get
                Return GetFieldString(Me(dt760_033.FlagEditColumn), dt760_033.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.FlagEditColumn), value, dt760_033.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiavePadreDic]() As String
            Get
                Return GetFieldString(Me(dt760_033.ChiavePadreDicColumn), dt760_033.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.ChiavePadreDicColumn), value, dt760_033.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiavePadreCustom]() As String
            Get
                Return GetFieldString(Me(dt760_033.ChiavePadreCustomColumn), dt760_033.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.ChiavePadreCustomColumn), value, dt760_033.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property [ChiaveCustom]() As String
            Get
                Return GetFieldString(Me(dt760_033.ChiaveCustomColumn), dt760_033.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.ChiaveCustomColumn), value, dt760_033.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property [Calcolo]() As Int16
            Get
                Return GetFieldShort(Me(dt760_033.CalcoloColumn), dt760_033.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on "0|1". For an Int16 it accepts only 0 and 1:
                ' for example 2 gives "2" and 10 gives "10", neither of which appears in "0|1".
                If Not ("0|1".Contains(value.ToString)) Then
                    ' A rejected value opens a message box and returns without writing. The cell
                    ' keeps its old value, and the caller gets no exception or return code.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_033", value.ToString))
                    Return
                Else
                    SetField(Me(dt760_033.CalcoloColumn), value, dt760_033.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property [CodZFU]() As String
            Get
                Return GetFieldString(Me(dt760_033.CodZFUColumn), dt760_033.CodZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.CodZFUColumn), value, dt760_033.CodZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PerImp, Dip and the other Int16 columns besides Calcolo have no value check in their
        ''' setters.
        ''' </summary>
        Public Property [PerImp]() As Int16
            Get
                Return GetFieldShort(Me(dt760_033.PerImpColumn), dt760_033.PerImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_033.PerImpColumn), value, dt760_033.PerImpColumn.ColumnName)
            End Set
        End Property

        Public Property [Dip]() As Int16
            Get
                Return GetFieldShort(Me(dt760_033.DipColumn), dt760_033.DipColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_033.DipColumn), value, dt760_033.DipColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property [ReddZFU]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.ReddZFUColumn), dt760_033.ReddZFUColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.ReddZFUColumn), value, dt760_033.ReddZFUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same cell as ReddZFU() and only adds bolNegative to
        ''' the GetFieldlong call. Every Int64 column, and PercAgev through GetFieldDec, repeats
        ''' this pair.
        ''' </summary>
        Public Overloads ReadOnly Property [ReddZFU](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.ReddZFUColumn), dt760_033.ReddZFUColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [LimMaxAgev]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.LimMaxAgevColumn), dt760_033.LimMaxAgevColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.LimMaxAgevColumn), value, dt760_033.LimMaxAgevColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [LimMaxAgev](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.LimMaxAgevColumn), dt760_033.LimMaxAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [PercAgev]() As Decimal
            Get
                Return GetFieldDec(Me(dt760_033.PercAgevColumn), dt760_033.PercAgevColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_033.PercAgevColumn), value, dt760_033.PercAgevColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [PercAgev](ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_033.PercAgevColumn), dt760_033.PercAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [CalcReddFruito]() As Int16
            Get
                Return GetFieldShort(Me(dt760_033.CalcReddFruitoColumn), dt760_033.CalcReddFruitoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_033.CalcReddFruitoColumn), value, dt760_033.CalcReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property [ReddFruito]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.ReddFruitoColumn), dt760_033.ReddFruitoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.ReddFruitoColumn), value, dt760_033.ReddFruitoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [ReddFruito](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.ReddFruitoColumn), dt760_033.ReddFruitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CodFis is subject to the column's 11-character limit when the value reaches the cell.
        ''' </summary>
        Public Property [CodFis]() As String
            Get
                Return GetFieldString(Me(dt760_033.CodFisColumn), dt760_033.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.CodFisColumn), value, dt760_033.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Overloads Property [AmmAgev]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.AmmAgevColumn), dt760_033.AmmAgevColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.AmmAgevColumn), value, dt760_033.AmmAgevColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [AmmAgev](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.AmmAgevColumn), dt760_033.AmmAgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [AmmUtAcc]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.AmmUtAccColumn), dt760_033.AmmUtAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.AmmUtAccColumn), value, dt760_033.AmmUtAccColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [AmmUtAcc](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.AmmUtAccColumn), dt760_033.AmmUtAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [Differenza]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DifferenzaColumn), dt760_033.DifferenzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.DifferenzaColumn), value, dt760_033.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [Differenza](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DifferenzaColumn), dt760_033.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [DiCuiRF]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiCuiRFColumn), dt760_033.DiCuiRFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.DiCuiRFColumn), value, dt760_033.DiCuiRFColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [DiCuiRF](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiCuiRFColumn), dt760_033.DiCuiRFColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [DiCuiRH]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiCuiRHColumn), dt760_033.DiCuiRHColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.DiCuiRHColumn), value, dt760_033.DiCuiRHColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [DiCuiRH](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiCuiRHColumn), dt760_033.DiCuiRHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property [CalcEccSaldoF24]() As Int16
            Get
                Return GetFieldShort(Me(dt760_033.CalcEccSaldoF24Column), dt760_033.CalcEccSaldoF24Column.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_033.CalcEccSaldoF24Column), value, dt760_033.CalcEccSaldoF24Column.ColumnName)
            End Set
        End Property

        Public Overloads Property [EccSaldoF24]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.EccSaldoF24Column), dt760_033.EccSaldoF24Column.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.EccSaldoF24Column), value, dt760_033.EccSaldoF24Column.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [EccSaldoF24](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.EccSaldoF24Column), dt760_033.EccSaldoF24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [AmmAgevolazione]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.AmmAgevolazioneColumn), dt760_033.AmmAgevolazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.AmmAgevolazioneColumn), value, dt760_033.AmmAgevolazioneColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [AmmAgevolazione](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.AmmAgevolazioneColumn), dt760_033.AmmAgevolazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [EccVersSaldo]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.EccVersSaldoColumn), dt760_033.EccVersSaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.EccVersSaldoColumn), value, dt760_033.EccVersSaldoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [EccVersSaldo](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.EccVersSaldoColumn), dt760_033.EccVersSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [DiffSeguito]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiffSeguitoColumn), dt760_033.DiffSeguitoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.DiffSeguitoColumn), value, dt760_033.DiffSeguitoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [DiffSeguito](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiffSeguitoColumn), dt760_033.DiffSeguitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property [DiffDaVersare]() As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiffDaVersareColumn), dt760_033.DiffDaVersareColumn.ColumnName)
            End Get
            Set(ByVal Value As Int64)
                SetField(Me(dt760_033.DiffDaVersareColumn), value, dt760_033.DiffDaVersareColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property [DiffDaVersare](ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_033.DiffDaVersareColumn), dt760_033.DiffDaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth key column. Changing it on a row already in the table is
        ''' checked against the unique key.
        ''' </summary>
        Public Property [Sys_NumArc]() As String
            Get
                Return GetFieldString(Me(dt760_033.Sys_NumArcColumn), dt760_033.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_033.Sys_NumArcColumn), value, dt760_033.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally generated by NewRow. Setting it by hand to a value another row
        ''' with the same four key strings already has breaks the unique key.
        ''' </summary>
        Public Property [Sys_Identity]() As Int32
            Get
                Return GetFieldInt(Me(dt760_033.Sys_IdentityColumn), dt760_033.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_033.Sys_IdentityColumn), value, dt760_033.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic refuses null but is not part of the key, so rows may share the same value.
        ''' </summary>
        Public Property [Sys_NumDic]() As Int32
            Get
                Return GetFieldInt(Me(dt760_033.Sys_NumDicColumn), dt760_033.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_033.Sys_NumDicColumn), value, dt760_033.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
