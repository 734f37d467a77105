' Defines a typed DataSet with one table, "760_237", and a typed row class that exposes each
' column as a property. The default constructor builds the table's fixed schema of flag, key, code
' and amount columns in code through InitClass. The serialization constructor instead rebuilds the
' schema from a stored XML schema, merges it in and binds the cached column fields through
' InitVars. The nested table owns the column fields and the five-column primary key that FindByKey
' searches. Each row caches its owning table and reaches its columns through it, and Clone on both
' set and table re-runs InitVars so the cached fields point into the copy.
Option Strict Off
Option Explicit On

Imports System

#Region "Database Server: TELROTRO-2023"
#Region "DataTable Specification: ""760_237"""
#End Region

#Region "Init Class"
''' <summary>
''' Serializable lets the set go through runtime serialization, which rebuilds it in the Protected
''' constructor that takes SerializationInfo.
''' </summary>
<Serializable(), _
 System.Diagnostics.DebuggerStepThrough() _
>Public Class ds760_237
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Cached reference to the set's table, set by InitClass or InitVars; it stays Nothing when no
    ''' table named "760_237" exists in Tables.
    ''' </summary>
    Private dt760_237 As _760_237DataTable

#Region "Constructors"
#Region "Default Constructor"
    ''' <summary>
    ''' Builds the schema from scratch; afterwards Tables holds the typed table and dt760_237 points
    ''' at it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
#End Region

#Region "Deserialization"
    ''' <summary>
    ''' Rebuilds the set from a serialized stream. When the "XmlSchema" entry is present, the schema
    ''' is read into a scratch DataSet and the table named "760_237" is recreated as the typed
    ''' table; otherwise the schema is built fresh by InitClass. Either way row data is loaded last
    ''' by GetSerializationData, once the tables exist to receive it.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        ' A missing schema entry yields Nothing here and sends control to the InitClass branch.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' ReadXmlSchema loads structure only, no rows, so the scratch set carries columns,
            ' constraints and set-level settings.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
            If (Not ds.Tables("760_237") Is Nothing) Then
                ' The typed table is made with the copy constructor, which takes only the name and
                ' creates no columns; its columns arrive through the Merge below. Other tables in
                ' the schema are not typed here; the Merge adds them as they are.
                Me.Tables.Add(New _760_237DataTable(ds.Tables("760_237")))
            End If
            ' Set name and constraint setting come from the stored schema rather than the defaults
            ' InitClass would use.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the scratch set's columns into the typed
            ' table matched by name. It must come before InitVars, because InitVars looks columns
            ' up by name and would find none in the still-empty typed table.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds dt760_237 and the table's column fields to what the Merge created.
            InitVars()
        Else
            InitClass()
        End If
        ' Loads the serialized row data into the tables set up by either branch above, so it has
        ' to run after them.
        MyBase.GetSerializationData(info, context)
    End Sub
#End Region
#End Region

#Region "Init"
#Region "Initialize Schema & DB"
    ''' <summary>
    ''' Rebinds the cached table field by name. When no "760_237" table exists the field stays
    ''' Nothing and column binding is skipped, so the _760_237 accessor then returns Nothing.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt760_237 = CType(Me.Tables("760_237"), _760_237DataTable)
        If Not Me.dt760_237 Is Nothing Then
            Me.dt760_237.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Names the set, turns constraint checking on and adds the typed table, whose own InitClass
    ''' creates all columns. With EnforceConstraints True, adding a second row with the same five
    ''' key values raises ConstraintException.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "ds760_237"
        Me.EnforceConstraints = True

        Me.dt760_237 = New _760_237DataTable()
        Me.Tables.Add(dt760_237)
    End Sub
#End Region
#End Region

#Region "TablesCollection.Create"
    ''' <summary>
    ''' Returning False keeps the Tables collection out of designer serialization; the schema is
    ''' rebuilt from code or from the stored XML schema instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for Relations; this set defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region "XmlSchemaFromType"
    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a subclass of objtype does
    ''' not match. With no match, or an empty Tables collection, it returns Nothing, while passing
    ''' GetType(_760_237DataTable) returns the table behind dt760_237. The DataTable is returned as
    ''' DataTableBase through an implicit conversion that Option Strict Off permits, and that
    ''' conversion fails at run time if the matching table is not a DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Framework.Base.Serv_DefBase.DataTableBase
        For Each dt As DataTable In Me.Tables
            ' Equals here is the shared Object.Equals on two Type objects, true only for the
            ' identical type.
            If Equals(dt.GetType(), objtype) Then
                Return dt
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region "DataTable Accessor"
    ''' <summary>
    ''' Typed access to the cached table; Nothing if the set was deserialized from a schema lacking
    ''' "760_237".
    ''' </summary>
    Public ReadOnly Property _760_237() As _760_237DataTable
        Get
            Return Me.dt760_237
        End Get
    End Property
#End Region

#Region "Cloning"
    ''' <summary>
    ''' MyBase.Clone copies the schema without rows into a new ds760_237. InitVars then repoints the
    ''' clone's table field at the "760_237" table actually held in the clone's Tables.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_237 = CType(MyBase.Clone(), ds760_237)
        cln.InitVars()
        Return cln
    End Function
#End Region

    ''' <summary>
    ''' The column fields are set either by InitClass, which creates the columns, or by InitVars,
    ''' which looks existing ones up by name; the accessors below only return these fields.
    ''' Implementing IEnumerable lets For Each walk the rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_237DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region "Column Declarations"
        ''' <summary>
        ''' The MaxLength values set in InitClass make an assignment of a longer string fail. For
        ''' example, "AB" stored into FLAG, whose limit is 1, throws ArgumentException.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodFis As DataColumn
        Private dcFisEst As DataColumn
        Private dcAnno As DataColumn
        Private dcReddEst As DataColumn
        Private dcImpEst As DataColumn
        Private dcReddComp As DataColumn
        Private dcImpLorda As DataColumn
        Private dcImpNetta As DataColumn
        Private dcCrePrec As DataColumn
        Private dcDiCuiSoc As DataColumn
        Private dcQuoImpLorda As DataColumn
        Private dcImpEstLim As DataColumn
        Private dcImpEstArt165 As DataColumn
        Private dcImpEstMan As DataColumn
        Private dcAliquota As DataColumn
        Private dcImpEstIta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
#End Region

#Region "Constructors"
        ''' <summary>
        ''' Used by ds760_237.InitClass: names the table, creates every column, then sets the
        ''' base-class properties. The name must stay "760_237", because the set finds its table by
        ''' that name in InitVars and during deserialization.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_237")
            InitClass()
            ' The copy constructor below sets these same base-class values, so both construction
            ' paths agree on them.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        ''' <summary>
        ''' Takes only the name from table; no columns are created. The table stays empty until
        ''' columns are merged in and InitVars binds the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
#End Region

#Region "Initialize Schema & DB"
        ''' <summary>
        ''' Binds each column field by name to a column already in the table. A name that is not
        ''' present leaves that field Nothing, and every row property using it then fails when read
        ''' or written.
        ''' </summary>
        Friend Overloads Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcFisEst = MyBase.Columns("FisEst")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcReddEst = MyBase.Columns("ReddEst")
            Me.dcImpEst = MyBase.Columns("ImpEst")
            Me.dcReddComp = MyBase.Columns("ReddComp")
            Me.dcImpLorda = MyBase.Columns("ImpLorda")
            Me.dcImpNetta = MyBase.Columns("ImpNetta")
            Me.dcCrePrec = MyBase.Columns("CrePrec")
            Me.dcDiCuiSoc = MyBase.Columns("DiCuiSoc")
            Me.dcQuoImpLorda = MyBase.Columns("QuoImpLorda")
            Me.dcImpEstLim = MyBase.Columns("ImpEstLim")
            Me.dcImpEstArt165 = MyBase.Columns("ImpEstArt165")
            Me.dcImpEstMan = MyBase.Columns("ImpEstMan")
            Me.dcAliquota = MyBase.Columns("Aliquota")
            Me.dcImpEstIta = MyBase.Columns("ImpEstIta")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates all 27 columns in a fixed order, each Element-mapped with no expression. Codes
        ''' and keys are length-limited strings, amounts are Long, Aliquota is Decimal and Calcolo
        ''' is Short.
        ''' </summary>
        Private Overloads Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is set on the three Chiave columns only; Sys_NumArc and
            ' Sys_Identity are in the unique key below but carry no such property.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo has no limit on the column itself; the row's Calcolo setter restricts values
            ' to 0 and 1.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcFisEst = New DataColumn("FisEst", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcFisEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcFisEst)
            Me.dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            ' The amount columns have no default value, so they hold DBNull in a new row until
            ' they are set.
            Me.dcReddEst = New DataColumn("ReddEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddEst)
            Me.dcImpEst = New DataColumn("ImpEst", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEst)
            Me.dcReddComp = New DataColumn("ReddComp", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcReddComp)
            Me.dcImpLorda = New DataColumn("ImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpLorda)
            Me.dcImpNetta = New DataColumn("ImpNetta", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpNetta)
            Me.dcCrePrec = New DataColumn("CrePrec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCrePrec)
            Me.dcDiCuiSoc = New DataColumn("DiCuiSoc", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiCuiSoc)
            Me.dcQuoImpLorda = New DataColumn("QuoImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcQuoImpLorda)
            Me.dcImpEstLim = New DataColumn("ImpEstLim", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstLim)
            Me.dcImpEstArt165 = New DataColumn("ImpEstArt165", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstArt165)
            Me.dcImpEstMan = New DataColumn("ImpEstMan", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstMan)
            Me.dcAliquota = New DataColumn("Aliquota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAliquota)
            Me.dcImpEstIta = New DataColumn("ImpEstIta", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEstIta)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment fills Sys_Identity when a row is created. With seed 1 and step 1 the
            ' first new row gets 1 and the second gets 2, so callers need not set it, and with
            ' AllowDBNull False a row always has a value here.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and cannot be null, so it must be set before
            ' Add_760_237Row; adding a row that is still DBNull here throws
            ' NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this five-column unique constraint the table's primary key, and
            ' Rows.Find in FindByKey depends on it. Two rows clash only when all five values
            ' match: rows with the same three keys and Sys_NumArc but Sys_Identity 1 and 2 are
            ' distinct.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_237", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub
#End Region

#Region "Columns Property Access"
        ''' <summary>
        ''' Each column accessor returns the cached field, so it is Nothing when InitVars found no
        ''' column of that name.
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
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Public ReadOnly Property FisEstColumn() As DataColumn
            Get
                Return Me.dcFisEst
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Public ReadOnly Property ReddEstColumn() As DataColumn
            Get
                Return Me.dcReddEst
            End Get
        End Property
        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property
        Public ReadOnly Property ReddCompColumn() As DataColumn
            Get
                Return Me.dcReddComp
            End Get
        End Property
        Public ReadOnly Property ImpLordaColumn() As DataColumn
            Get
                Return Me.dcImpLorda
            End Get
        End Property
        Public ReadOnly Property ImpNettaColumn() As DataColumn
            Get
                Return Me.dcImpNetta
            End Get
        End Property
        Public ReadOnly Property CrePrecColumn() As DataColumn
            Get
                Return Me.dcCrePrec
            End Get
        End Property
        Public ReadOnly Property DiCuiSocColumn() As DataColumn
            Get
                Return Me.dcDiCuiSoc
            End Get
        End Property
        Public ReadOnly Property QuoImpLordaColumn() As DataColumn
            Get
                Return Me.dcQuoImpLorda
            End Get
        End Property
        Public ReadOnly Property ImpEstLimColumn() As DataColumn
            Get
                Return Me.dcImpEstLim
            End Get
        End Property
        Public ReadOnly Property ImpEstArt165Column() As DataColumn
            Get
                Return Me.dcImpEstArt165
            End Get
        End Property
        Public ReadOnly Property ImpEstManColumn() As DataColumn
            Get
                Return Me.dcImpEstMan
            End Get
        End Property
        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property
        Public ReadOnly Property ImpEstItaColumn() As DataColumn
            Get
                Return Me.dcImpEstIta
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
#End Region

#Region "Datatable Count"
        ''' <summary>
        ''' Same figure as Rows.Count, which includes rows marked Deleted that are still in the
        ''' collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
#End Region

#Region "Item By Ordinal"
        ''' <summary>
        ''' Casts the row at that ordinal position; an index outside 0 to Count - 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_237Row
            Get
                Return CType(Me.Rows(index), _760_237Row)
            End Get
        End Property
#End Region

#Region "Cloning"
        ''' <summary>
        ''' Returns a copy of the table without rows, typed as _760_237DataTable.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_237DataTable = CType(MyBase.Clone(), _760_237DataTable)
            ' Column fields are rebound by name on the cloned table. A name missing there leaves
            ' bridator field Nothing.
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region "New, Add, Remove Row"
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, which is why the cast to the typed row holds. The
        ''' row is not in the table until Add_760_237Row, but Sys_Identity is already assigned at
        ''' this point.
        ''' </summary>
        Public Function New_760_237Row() As _760_237Row
            Return CType(Me.NewRow(), _760_237Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than marking it Deleted, so no pending
        ''' delete remains in the table afterwards.
        ''' </summary>
        Public Sub Remove_760_237Row(ByVal row As _760_237Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Add enforces AllowDBNull and the unique key; a row that breaks either throws and is not
        ''' added.
        ''' </summary>
        Public Sub Add_760_237Row(ByVal row As _760_237Row)
            Me.Rows.Add(row)
        End Sub
#End Region

#Region "Get Enumerator"
        ''' <summary>
        ''' Yields the rows as DataRow, each one a _760_237Row that callers can cast.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "Create New DataRow"
        ''' <summary>
        ''' Called by NewRow and by row creation inside DataTable, such as during Merge or loading,
        ''' so rows of this table are built as _760_237Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_237Row(builder)
        End Function
#End Region

#Region "Row Type Info"
        ''' <summary>
        ''' Tells DataTable which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_237Row)
        End Function
#End Region

#Region "Find By Key"
        ''' <summary>
        ''' The values must follow the key column order ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity, and the method returns Nothing when no row
        ''' matches. Rows.Find throws MissingPrimaryKeyException on a table that has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_237Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_237Row)
        End Function
#End Region

    End Class

#Region "Row Class Definition"
    ''' <summary>
    ''' Typed row: each property reads or writes one column through helpers inherited from
    ''' DataRowBase, passing the current cell value and the column name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_237Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase
        Private dt760_237 As _760_237DataTable

        ''' <summary>
        ''' The constructor takes a DataRowBuilder, so rows are created by the table and not by
        ''' callers directly.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds for rows built by _760_237DataTable.NewRowFromBuilder. Every property
            ' below reads bridator column from this cached table.
            Me.dt760_237 = CType(Me.Table, _760_237DataTable)
        End Sub
#Region "Properties Get And Set"
        ''' <summary>
        ''' Each property follows this pattern: it looks the column up on the cached table and hands
        ''' the cell and the column name to the inherited helper. It therefore depends on InitVars
        ''' or InitClass having bound that column field.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.FLAGColumn), Me.dt760_237.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.FLAGColumn), Value, Me.dt760_237.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.DatVarColumn), Me.dt760_237.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.DatVarColumn), Value, Me.dt760_237.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.OraVarColumn), Me.dt760_237.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.OraVarColumn), Value, Me.dt760_237.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.FlagEditColumn), Me.dt760_237.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.FlagEditColumn), Value, Me.dt760_237.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.ChiavePadreDicColumn), Me.dt760_237.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.ChiavePadreDicColumn), Value, Me.dt760_237.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.ChiavePadreCustomColumn), Me.dt760_237.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.ChiavePadreCustomColumn), Value, Me.dt760_237.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.ChiaveCustomColumn), Me.dt760_237.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.ChiaveCustomColumn), Value, Me.dt760_237.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_237.CalcoloColumn), Me.dt760_237.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The Short becomes its digits, so only "0" and "1" are substrings of "0|1". The
                ' value 1 passes, while 10 ("10") and -1 ("-1") fail. A rejected value shows a
                ' message box and leaves the cell unchanged, with no exception reaching the
                ' caller.
                If Not "0|1".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_237", Value.ToString))
                Else
                    SetField(Me(Me.dt760_237.CalcoloColumn), Value, Me.dt760_237.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.CodFisColumn), Me.dt760_237.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.CodFisColumn), Value, Me.dt760_237.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property FisEst() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.FisEstColumn), Me.dt760_237.FisEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.FisEstColumn), Value, Me.dt760_237.FisEstColumn.ColumnName)
            End Set
        End Property
        Public Property Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.AnnoColumn), Me.dt760_237.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.AnnoColumn), Value, Me.dt760_237.AnnoColumn.ColumnName)
            End Set
        End Property
        Public Property ReddEst() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ReddEstColumn), Me.dt760_237.ReddEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ReddEstColumn), Value, Me.dt760_237.ReddEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload of ReddEst that forwards bolNegative to GetFieldlong. The same
        ''' overload pair exists for every Long amount column and for Aliquota.
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ReddEstColumn), Me.dt760_237.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpEst() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstColumn), Me.dt760_237.ImpEstColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpEstColumn), Value, Me.dt760_237.ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstColumn), Me.dt760_237.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ReddComp() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ReddCompColumn), Me.dt760_237.ReddCompColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ReddCompColumn), Value, Me.dt760_237.ReddCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ReddCompColumn), Me.dt760_237.ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpLorda() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpLordaColumn), Me.dt760_237.ImpLordaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpLordaColumn), Value, Me.dt760_237.ImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpLordaColumn), Me.dt760_237.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpNetta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpNettaColumn), Me.dt760_237.ImpNettaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpNettaColumn), Value, Me.dt760_237.ImpNettaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpNettaColumn), Me.dt760_237.ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CrePrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.CrePrecColumn), Me.dt760_237.CrePrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.CrePrecColumn), Value, Me.dt760_237.CrePrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CrePrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.CrePrecColumn), Me.dt760_237.CrePrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property DiCuiSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.DiCuiSocColumn), Me.dt760_237.DiCuiSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.DiCuiSocColumn), Value, Me.dt760_237.DiCuiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DiCuiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.DiCuiSocColumn), Me.dt760_237.DiCuiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property QuoImpLorda() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.QuoImpLordaColumn), Me.dt760_237.QuoImpLordaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.QuoImpLordaColumn), Value, Me.dt760_237.QuoImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property QuoImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.QuoImpLordaColumn), Me.dt760_237.QuoImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpEstLim() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstLimColumn), Me.dt760_237.ImpEstLimColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpEstLimColumn), Value, Me.dt760_237.ImpEstLimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEstLim(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstLimColumn), Me.dt760_237.ImpEstLimColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpEstArt165() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstArt165Column), Me.dt760_237.ImpEstArt165Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpEstArt165Column), Value, Me.dt760_237.ImpEstArt165Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEstArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstArt165Column), Me.dt760_237.ImpEstArt165Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpEstMan() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstManColumn), Me.dt760_237.ImpEstManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpEstManColumn), Value, Me.dt760_237.ImpEstManColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEstMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstManColumn), Me.dt760_237.ImpEstManColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Decimal column, read through GetFieldDec rather than GetFieldlong like the amounts.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_237.AliquotaColumn), Me.dt760_237.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(Me.dt760_237.AliquotaColumn), Value, Me.dt760_237.AliquotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_237.AliquotaColumn), Me.dt760_237.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ImpEstIta() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstItaColumn), Me.dt760_237.ImpEstItaColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_237.ImpEstItaColumn), Value, Me.dt760_237.ImpEstItaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEstIta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_237.ImpEstItaColumn), Me.dt760_237.ImpEstItaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArc is one of the five primary key columns, so changing it can make the row
        ''' collide with another and raise ConstraintException while EnforceConstraints is True.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_237.Sys_NumArcColumn), Me.dt760_237.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(Me.dt760_237.Sys_NumArcColumn), Value, Me.dt760_237.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing Sys_Identity replaces the auto-increment value. Because it is part of the
        ''' primary key, a value already used by a row with the same other four key values breaks
        ''' the unique constraint.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_237.Sys_IdentityColumn), Me.dt760_237.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_237.Sys_IdentityColumn), Value, Me.dt760_237.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Required column: set it on every new row before adding the row, since it has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_237.Sys_NumDicColumn), Me.dt760_237.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                SetField(Me(Me.dt760_237.Sys_NumDicColumn), Value, Me.dt760_237.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region
    End Class
#End Region

End Class
#End Region
#End Region
