' Defines a typed ADO.NET data set holding one table named "760_286", together with a row class
' that has a typed property for each column. A new instance builds the table and its columns in
' code through InitClass. A deserialized instance instead reads the "XmlSchema" entry, merges that
' schema into an empty typed table and then calls InitVars, so the cached table and column fields
' point at the live objects. Clone on the set or the table must also rebind through InitVars,
' because every row property reaches its cell only through those cached column fields. Rows cache
' their owning table when built, read through the GetField helpers of DataRowBase and write
' accepted values through SetField.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets the set go through runtime serialization, which arrives at the protected
''' constructor below. DebuggerStepThrough makes the debugger step over these members rather than
''' into them.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_286
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one typed table. It stays Nothing only if a restored schema has no
    ''' "760_286" table; otherwise InitClass or InitVars sets it.
    ''' </summary>
    Private dt760_286 As _760_286DataTable

    ''' <summary>
    ''' Normal construction path: no schema is supplied, so InitClass builds the table and all its
    ''' columns directly.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Me.InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. The schema has to be in place before GetSerializationData runs
    ''' at the end, because the serialized rows are loaded into whatever tables and columns exist at
    ''' that moment.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' SerializationInfo.GetValue throws a SerializationException when there is no "XmlSchema"
        ' entry, so a stream without one never reaches the InitClass branch. That branch runs only
        ' when the entry exists and holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' ReadXmlSchema loads structure only (tables, columns, constraints) into a scratch
            ' data set; no rows are read here.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' If the stored schema has no table by this name, none is added. InitVars then leaves
            ' the cached field Nothing, and the _760_286 property returns Nothing.
            If (Not (ds.Tables("760_286")) Is Nothing) Then
                ' The table is created from the scratch table's name only and starts with no
                ' columns. Its columns arrive through the Merge below, which is why InitClass is
                ' not called on this path.
                Me.Tables.Add(New _760_286DataTable(ds.Tables("760_286")))
            End If

            ' Name and constraint enforcement are taken from the stored schema rather than the
            ' defaults InitClass would set, so a restored set keeps whatever EnforceConstraints it
            ' was saved with.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges False and MissingSchemaAction.Add make Merge copy every column and
            ' constraint of the scratch schema into this set. The empty typed table of the same
            ' name receives its columns this way.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it, the typed table has no columns, so the column
            ' lookups in the table's InitVars would all come back Nothing.
            Me.InitVars()
        Else
            ' No stored schema: fall back to the same in-code layout as a new instance.
            Me.InitClass()
        End If

        ' Loads the serialized data into the tables prepared above. It is part of the base DataSet
        ' serialization support.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and, through the table, bridator column fields. It must run
    ''' whenever the Tables collection is rebuilt, or the typed accessors keep using stale objects.
    ''' </summary>
    Friend Sub InitVars()

        ' Tables("760_286") returns Nothing when the name is absent, and CType of Nothing gives
        ' Nothing. A table of that name that is not a _760_286DataTable makes the cast throw
        ' InvalidCastException.
        Me.dt760_286 = CType(Me.Tables("760_286"), _760_286DataTable)

        ' The guard skips the column rebinding when the table is absent, so this call never runs
        ' against Nothing.
        If (Not (Me.dt760_286) Is Nothing) Then
            Me.dt760_286.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Builds the single table with all bridator columns and bridator unique key. It is used only when no
    ''' stored schema is being restored.
    ''' </summary>
    Private Sub InitClass()

        ' Sets the defaults for a freshly built set. The deserialization path overwrites both
        ' values from the stored schema instead.
        Me.DataSetName = "ds760_286"
        Me.EnforceConstraints = True

        ' The table constructor without arguments runs its own InitClass, so the columns, the key
        ' and the unique constraint exist before the table joins the set.
        Me.dt760_286 = New _760_286DataTable()
        Me.Tables.Add(Me.dt760_286)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being written out as a separate property.
    ''' The tables are rebuilt instead by InitClass or from the stored XmlSchema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables: relations are not serialized as a property of their own. InitClass adds
    ''' none in any case.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Matches the exact runtime type only, so a table of a derived type is not returned for bridator
    ''' base type. Returns the first match, or Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Example: passing GetType(ds760_286._760_286DataTable) returns the cached table. Passing
        ' GetType(DataTableBase) returns Nothing, because Equals compares exact types. Passing
        ' Nothing also returns Nothing, since no runtime type equals Nothing.
        Dim tb As DataTable
        For Each tb In Me.Tables
            If tb.GetType().Equals(objtype) Then
                ' The cast throws InvalidCastException if the matching table is of a type that
                ' does not derive from DataTableBase.
                Return CType(tb, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up by name. It is only as current as
    ''' the last InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_286() As _760_286DataTable
        Get
            Return Me.dt760_286
        End Get
    End Property

    Public Overrides Function Clone() As DataSet

        ' The base clone builds fresh tables for the copy. InitVars must therefore rebind the
        ' copy's cached field to the table actually in bridator collection; otherwise it points at a
        ' table the clone does not hold.
        Dim cln As ds760_286 = CType(MyBase.Clone, ds760_286)
        cln.InitVars()

        Return cln

    End Function

    ''' <summary>
    ''' Typed table for "760_286". It creates its own rows through NewRowFromBuilder, keeps typed
    ''' column references for the row properties and can be enumerated directly over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_286DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each dc field caches one DataColumn of this table for fast typed access. InitClass fills
        ''' the fields with the columns it creates, and InitVars refills them by name after Merge or
        ''' Clone. A field is Nothing only when its column name is missing from the table.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn

        Private dcDatVar As System.Data.DataColumn

        Private dcOraVar As System.Data.DataColumn

        Private dcFlagEdit As System.Data.DataColumn

        Private dcChiavePadreDic As System.Data.DataColumn

        Private dcChiavePadreCustom As System.Data.DataColumn

        Private dcChiavePadreMov As System.Data.DataColumn

        Private dcChiaveCustom As System.Data.DataColumn

        Private dcCalcolo As System.Data.DataColumn

        Private dcAnno As System.Data.DataColumn

        Private dcReddEst As System.Data.DataColumn

        Private dcImpEst As System.Data.DataColumn

        Private dcReddComp As System.Data.DataColumn

        Private dcCrArt165 As System.Data.DataColumn

        Private dcImpLorda As System.Data.DataColumn

        Private dcAliquota As System.Data.DataColumn

        Private dcCalcEccImpNaz As System.Data.DataColumn

        Private dcEccImpNaz As System.Data.DataColumn

        Private dcEccImpEst As System.Data.DataColumn

        Private dcEccImpNazPrec As System.Data.DataColumn

        Private dcEccImpNazNeg As System.Data.DataColumn

        Private dcCrEccNazPrec As System.Data.DataColumn

        Private dcEccImpEstPrec As System.Data.DataColumn

        Private dcCrEccEstPrec As System.Data.DataColumn

        Private dcCalcEccImpNazRes As System.Data.DataColumn

        Private dcEccImpNazRes As System.Data.DataColumn

        Private dcEccImpEstRes As System.Data.DataColumn

        Private dcDebito As System.Data.DataColumn

        Private dcSys_NumArc As System.Data.DataColumn

        Private dcSys_Identity As System.Data.DataColumn

        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Builds the full layout through InitClass, then sets the base-class properties. Those
        ''' properties are set after the columns, so setting them never sees a table without
        ''' columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_286")
            Me.InitClass()

            ' These five base properties are set to the same fixed values in both constructors. A
            ' table made by either path therefore carries the same settings, and the two
            ' constructors must be changed together.
            Me.NomeDatabase = "BNSTUDIO-2023"

            Me.YearForDbUnico = "2023"

            Me.Schema = ""

            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only by the deserialization path of the set. It copies just the table name from the
        ''' given table and creates no columns; the caller's Merge supplies them and the caller's
        ''' InitVars binds them.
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
        ''' Columns are looked up by name. A column absent from the table leaves bridator field Nothing,
        ''' and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()

            ' DataColumnCollection looks a name up case-sensitively first and falls back to a
            ' case-insensitive match when exactly one column qualifies. Names that differ from the
            ' schema only in case therefore still bind.
            Me.dcFLAG = Me.Columns("FLAG")

            Me.dcDatVar = Me.Columns("DatVar")

            Me.dcOraVar = Me.Columns("OraVar")

            Me.dcFlagEdit = Me.Columns("FlagEdit")

            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")

            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")

            Me.dcChiavePadreMov = Me.Columns("ChiavePadreMov")

            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")

            Me.dcCalcolo = Me.Columns("Calcolo")

            Me.dcAnno = Me.Columns("Anno")

            Me.dcReddEst = Me.Columns("ReddEst")

            Me.dcImpEst = Me.Columns("ImpEst")

            Me.dcReddComp = Me.Columns("ReddComp")

            Me.dcCrArt165 = Me.Columns("CrArt165")

            Me.dcImpLorda = Me.Columns("ImpLorda")

            Me.dcAliquota = Me.Columns("Aliquota")

            Me.dcCalcEccImpNaz = Me.Columns("CalcEccImpNaz")

            Me.dcEccImpNaz = Me.Columns("EccImpNaz")

            Me.dcEccImpEst = Me.Columns("EccImpEst")

            Me.dcEccImpNazPrec = Me.Columns("EccImpNazPrec")

            Me.dcEccImpNazNeg = Me.Columns("EccImpNazNeg")

            Me.dcCrEccNazPrec = Me.Columns("CrEccNazPrec")

            Me.dcEccImpEstPrec = Me.Columns("EccImpEstPrec")

            Me.dcCrEccEstPrec = Me.Columns("CrEccEstPrec")

            Me.dcCalcEccImpNazRes = Me.Columns("CalcEccImpNazRes")

            Me.dcEccImpNazRes = Me.Columns("EccImpNazRes")

            Me.dcEccImpEstRes = Me.Columns("EccImpEstRes")

            Me.dcDebito = Me.Columns("Debito")

            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")

            Me.dcSys_Identity = Me.Columns("Sys_Identity")

            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        Private Sub InitClass()

            ' Each string column gets a MaxLength. Storing a longer string throws an
            ' ArgumentException: for example, a 7-character value in DatVar, whose MaxLength is 6,
            ' is rejected.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property goes only on these four string columns. It adds no
            ' constraint by itself; key enforcement comes from the unique constraint at the end of
            ' InitClass, which also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiavePadreMov = New System.Data.DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo is an Int16 column with no limit at table level. Only the row setter
            ' restricts its values.
            Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)
            Me.dcAnno = New System.Data.DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcAnno)
            ' The Int64 columns have neither MaxLength nor AllowDBNull = False, so they accept any
            ' Int64 value or DBNull.
            Me.dcReddEst = New System.Data.DataColumn("ReddEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEst)
            Me.dcImpEst = New System.Data.DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEst)
            Me.dcReddComp = New System.Data.DataColumn("ReddComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddComp)
            Me.dcCrArt165 = New System.Data.DataColumn("CrArt165", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCrArt165)
            Me.dcImpLorda = New System.Data.DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpLorda)
            ' Aliquota is the one Decimal column. Its row getter goes through GetFieldDec instead
            ' of GetFieldlong.
            Me.dcAliquota = New System.Data.DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota)
            Me.dcCalcEccImpNaz = New System.Data.DataColumn("CalcEccImpNaz", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcEccImpNaz)
            Me.dcEccImpNaz = New System.Data.DataColumn("EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpNaz)
            Me.dcEccImpEst = New System.Data.DataColumn("EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpEst)
            Me.dcEccImpNazPrec = New System.Data.DataColumn("EccImpNazPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpNazPrec)
            Me.dcEccImpNazNeg = New System.Data.DataColumn("EccImpNazNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpNazNeg)
            Me.dcCrEccNazPrec = New System.Data.DataColumn("CrEccNazPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCrEccNazPrec)
            Me.dcEccImpEstPrec = New System.Data.DataColumn("EccImpEstPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpEstPrec)
            Me.dcCrEccEstPrec = New System.Data.DataColumn("CrEccEstPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCrEccEstPrec)
            Me.dcCalcEccImpNazRes = New System.Data.DataColumn("CalcEccImpNazRes", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcEccImpNazRes)
            Me.dcEccImpNazRes = New System.Data.DataColumn("EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpNazRes)
            Me.dcEccImpEstRes = New System.Data.DataColumn("EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcEccImpEstRes)
            Me.dcDebito = New System.Data.DataColumn("Debito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDebito)
            Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Each new row gets the next value when NewRow is called: the first row gets 1, the
            ' second 2, and so on. Values are not reused after a row is removed. AllowDBNull False
            ' means it can never be cleared.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic is non-null but has no default or autoincrement. Callers must set it
            ' before Add_760_286Row, or adding the row raises a NoNullAllowedException.
            Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The last argument True makes this six-column constraint the table's PrimaryKey, in
            ' the order listed. Rows.Find in FindByKey depends on it, and the key columns become
            ' non-null. Two rows that agree on all six values fail on add while EnforceConstraints
            ' is on, but because Sys_Identity autoincrements, new rows clash only if Sys_Identity
            ' is set by hand.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_286", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
        End Sub

        ''' <summary>
        ''' The Column properties return the cached fields, not a fresh lookup. After Clone or
        ''' deserialization they are correct only once InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiavePadreMovColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property ReddEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddEst
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property

        Public ReadOnly Property ReddCompColumn() As System.Data.DataColumn
            Get
                Return Me.dcReddComp
            End Get
        End Property

        Public ReadOnly Property CrArt165Column() As System.Data.DataColumn
            Get
                Return Me.dcCrArt165
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As System.Data.DataColumn
            Get
                Return Me.dcImpLorda
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property

        Public ReadOnly Property CalcEccImpNazColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcEccImpNaz
            End Get
        End Property

        Public ReadOnly Property EccImpNazColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpNaz
            End Get
        End Property

        Public ReadOnly Property EccImpEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpEst
            End Get
        End Property

        Public ReadOnly Property EccImpNazPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpNazPrec
            End Get
        End Property

        Public ReadOnly Property EccImpNazNegColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpNazNeg
            End Get
        End Property

        Public ReadOnly Property CrEccNazPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcCrEccNazPrec
            End Get
        End Property

        Public ReadOnly Property EccImpEstPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpEstPrec
            End Get
        End Property

        Public ReadOnly Property CrEccEstPrecColumn() As System.Data.DataColumn
            Get
                Return Me.dcCrEccEstPrec
            End Get
        End Property

        Public ReadOnly Property CalcEccImpNazResColumn() As System.Data.DataColumn
            Get
                Return Me.dcCalcEccImpNazRes
            End Get
        End Property

        Public ReadOnly Property EccImpNazResColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpNazRes
            End Get
        End Property

        Public ReadOnly Property EccImpEstResColumn() As System.Data.DataColumn
            Get
                Return Me.dcEccImpEstRes
            End Get
        End Property

        Public ReadOnly Property DebitoColumn() As System.Data.DataColumn
            Get
                Return Me.dcDebito
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count of all rows in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based position in Rows. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException. The cast holds because GetRowType and NewRowFromBuilder make
        ''' every row a _760_286Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_286Row
            Get
                Return CType(Me.Rows(index), _760_286Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable

            ' Same rebinding as the data set Clone: the copy's column fields must point at bridator own
            ' columns, not at this table's.
            Dim cln As _760_286DataTable = CType(MyBase.Clone, _760_286DataTable)
            cln.InitVars()
            Return cln

        End Function

        Public Function New_760_286Row() As _760_286Row

            ' NewRow goes through NewRowFromBuilder, so the result is a typed, detached row. Its
            ' Sys_Identity is already assigned, and it is not part of the table until
            ' Add_760_286Row.
            Return CType(Me.NewRow, _760_286Row)

        End Function

        Public Sub Remove_760_286Row(ByVal row As _760_286Row)
            ' Rows.Remove takes the row out of the collection at once, as Delete followed by
            ' AcceptChanges would. No Deleted row remains for a later update to act on. A row not
            ' in this table raises an ArgumentException.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_286Row(ByVal row As _760_286Row)
            ' Adding checks MaxLength, non-null columns and the primary key at this point. A row
            ' from another table, or one already added, raises an ArgumentException.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Implements IEnumerable, so For Each over the table yields its DataRow objects, which
            ' are the typed rows described above.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this for each row it creates (NewRow, Load, Merge), which
            ' is how every row in this table becomes a _760_286Row.
            Return New _760_286Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row type to use when it builds typed row arrays, for
            ' example in Select.
            Return GetType(_760_286Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_286Row
            ' Arguments must follow the constraint's column order. Example: FindByKey(a, b, c, d,
            ' e, 3) matches only the row whose six key values are exactly those. It returns
            ' Nothing when no row matches, and throws MissingPrimaryKeyException if a restored
            ' schema gave the table no primary key.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_286Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for _760_286DataTable. Each property pairs a getter on a GetField helper with a
    ''' setter on SetField, always addressing its cell through the owning table's cached column.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_286Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor and not changed afterwards. All property accessors go
        ''' through it to reach the column objects.
        ''' </summary>
        Private dt760_286 As _760_286DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' Caches the owning table so each property can reach bridator column objects. The cast
            ' holds because these rows are built only through NewRowFromBuilder of
            ' _760_286DataTable.
            Me.dt760_286 = CType(Me.Table, _760_286DataTable)

        End Sub

        ''' <summary>
        ''' Getters pass the current cell value (possibly DBNull) and the column name to a GetField
        ''' helper, which produces the typed result. Setters pass SetField the current cell, the new
        ''' value and the column name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.FLAGColumn), Me.dt760_286.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.FLAGColumn), value, Me.dt760_286.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.DatVarColumn), Me.dt760_286.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.DatVarColumn), value, Me.dt760_286.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.OraVarColumn), Me.dt760_286.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.OraVarColumn), value, Me.dt760_286.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.FlagEditColumn), Me.dt760_286.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.FlagEditColumn), value, Me.dt760_286.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.ChiavePadreDicColumn), Me.dt760_286.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ChiavePadreDicColumn), value, Me.dt760_286.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.ChiavePadreCustomColumn), Me.dt760_286.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ChiavePadreCustomColumn), value, Me.dt760_286.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.ChiavePadreMovColumn), Me.dt760_286.ChiavePadreMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ChiavePadreMovColumn), value, Me.dt760_286.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.ChiaveCustomColumn), Me.dt760_286.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ChiaveCustomColumn), value, Me.dt760_286.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_286.CalcoloColumn), Me.dt760_286.CalcoloColumn.ColumnName)
            End Get
            Set
            
            ' Int16.ToString gives digits with an optional leading minus, so among the substrings
            ' of "0|1" it can only equal "0" or "1". Example: value 2 gives "2", which is not
            ' found, so only a message box appears and the cell keeps its old value; values 0 and
            ' 1 are stored.
            If Not "0|1".Contains(value.ToString)  Then
                ' The message box names the rejected value and the column. No exception is raised,
                ' so the caller gets no error and the set simply does not happen.
                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_286", value.ToString))
            Else    
                Me.SetField(Me(Me.dt760_286.CalcoloColumn), value, Me.dt760_286.CalcoloColumn.ColumnName)
            End If    
            
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.AnnoColumn), Me.dt760_286.AnnoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.AnnoColumn), value, Me.dt760_286.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The property without arguments passes False as GetFieldlong's last argument. The
        ''' read-only overload below passes the caller's bolNegative through unchanged, and every
        ''' Int64 column and Aliquota follows the same pairing.
        ''' </summary>
        Public Property ReddEst() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ReddEstColumn), Me.dt760_286.ReddEstColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ReddEstColumn), value, Me.dt760_286.ReddEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only: values are written only through the property without arguments. Both forms
        ''' read the same cell and differ only in the flag given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ReddEstColumn), Me.dt760_286.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ImpEstColumn), Me.dt760_286.ImpEstColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ImpEstColumn), value, Me.dt760_286.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ImpEstColumn), Me.dt760_286.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddComp() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ReddCompColumn), Me.dt760_286.ReddCompColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ReddCompColumn), value, Me.dt760_286.ReddCompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ReddCompColumn), Me.dt760_286.ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrArt165() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.CrArt165Column), Me.dt760_286.CrArt165Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.CrArt165Column), value, Me.dt760_286.CrArt165Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrArt165(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.CrArt165Column), Me.dt760_286.CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ImpLordaColumn), Me.dt760_286.ImpLordaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.ImpLordaColumn), value, Me.dt760_286.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.ImpLordaColumn), Me.dt760_286.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads go through GetFieldDec with the same False default and bolNegative overload
        ''' pattern as the Int64 columns.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_286.AliquotaColumn), Me.dt760_286.AliquotaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.AliquotaColumn), value, Me.dt760_286.AliquotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_286.AliquotaColumn), Me.dt760_286.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike Calcolo, this Int16 setter and the one for CalcEccImpNazRes check nothing. Any
        ''' Int16 value goes straight to SetField.
        ''' </summary>
        Public Property CalcEccImpNaz() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_286.CalcEccImpNazColumn), Me.dt760_286.CalcEccImpNazColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.CalcEccImpNazColumn), value, Me.dt760_286.CalcEccImpNazColumn.ColumnName)
            End Set
        End Property

        Public Property EccImpNaz() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazColumn), Me.dt760_286.EccImpNazColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpNazColumn), value, Me.dt760_286.EccImpNazColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNaz(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazColumn), Me.dt760_286.EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpEstColumn), Me.dt760_286.EccImpEstColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpEstColumn), value, Me.dt760_286.EccImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpEstColumn), Me.dt760_286.EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNazPrec() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazPrecColumn), Me.dt760_286.EccImpNazPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpNazPrecColumn), value, Me.dt760_286.EccImpNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazPrecColumn), Me.dt760_286.EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNazNeg() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazNegColumn), Me.dt760_286.EccImpNazNegColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpNazNegColumn), value, Me.dt760_286.EccImpNazNegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNazNeg(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazNegColumn), Me.dt760_286.EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrEccNazPrec() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.CrEccNazPrecColumn), Me.dt760_286.CrEccNazPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.CrEccNazPrecColumn), value, Me.dt760_286.CrEccNazPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrEccNazPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.CrEccNazPrecColumn), Me.dt760_286.CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEstPrec() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpEstPrecColumn), Me.dt760_286.EccImpEstPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpEstPrecColumn), value, Me.dt760_286.EccImpEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpEstPrecColumn), Me.dt760_286.EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrEccEstPrec() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.CrEccEstPrecColumn), Me.dt760_286.CrEccEstPrecColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.CrEccEstPrecColumn), value, Me.dt760_286.CrEccEstPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CrEccEstPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.CrEccEstPrecColumn), Me.dt760_286.CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcEccImpNazRes() As Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_286.CalcEccImpNazResColumn), Me.dt760_286.CalcEccImpNazResColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.CalcEccImpNazResColumn), value, Me.dt760_286.CalcEccImpNazResColumn.ColumnName)
            End Set
        End Property

        Public Property EccImpNazRes() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazResColumn), Me.dt760_286.EccImpNazResColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpNazResColumn), value, Me.dt760_286.EccImpNazResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpNazRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpNazResColumn), Me.dt760_286.EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEstRes() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpEstResColumn), Me.dt760_286.EccImpEstResColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.EccImpEstResColumn), value, Me.dt760_286.EccImpEstResColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccImpEstRes(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.EccImpEstResColumn), Me.dt760_286.EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Debito() As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.DebitoColumn), Me.dt760_286.DebitoColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.DebitoColumn), value, Me.dt760_286.DebitoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Debito(ByVal bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_286.DebitoColumn), Me.dt760_286.DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Part of the primary key and limited to 3 characters by its column. Changing it on a row
        ''' already added re-checks the unique constraint.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_286.Sys_NumArcColumn), Me.dt760_286.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.Sys_NumArcColumn), value, Me.dt760_286.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Setting this replaces the autoincrement value assigned at NewRow. The new value must
        ''' still leave the six-column key unique, or the change is rejected while constraints are
        ''' enforced.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_286.Sys_IdentityColumn), Me.dt760_286.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.Sys_IdentityColumn), value, Me.dt760_286.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must hold a value before the row is added, because the column disallows DBNull and has
        ''' no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_286.Sys_NumDicColumn), Me.dt760_286.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_286.Sys_NumDicColumn), value, Me.dt760_286.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
