Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_279
    Inherits DataSetBase

    ''' <summary>
    ''' Typed shortcut to the one table this dataset holds. InitClass or InitVars sets it. It stays
    ''' Nothing when a deserialized schema has no table named 760_279, and then the _760_279
    ''' property also returns Nothing.
    ''' </summary>
    Private dt760_279 As _760_279DataTable

#Region "Constructors"
	''' <summary>
	''' A fresh instance gets its name, constraint setting and empty typed table from InitClass. It
	''' never goes through the schema-merge path that deserialization uses.
	''' </summary>
	Public Sub New()
        InitClass()
    End Sub

	' secondary constructor used by deserialization
	Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws a SerializationException if the payload has no XmlSchema entry. A
        ' missing entry therefore fails here rather than falling through to InitClass. Only a
        ' stored Nothing takes the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The schema is matched by the literal table name. If it holds no 760_279 table,
            ' nothing typed is added and InitVars later leaves the table field as Nothing. The
            ' typed wrapper built from the schema table takes only its name, not its columns.
            If (Not (ds.Tables("760_279")) Is Nothing) Then _
                Me.Tables.Add(New _760_279DataTable(ds.Tables("760_279")))
            ' The dataset name and the constraint setting are copied from the schema dataset
            ' before the merge, so the merged structure and later row loading run under the stored
            ' EnforceConstraints value.
            Me.DataSetName = ds.DataSetName : Me.EnforceConstraints = ds.EnforceConstraints
			' MissingSchemaAction.Add makes the merge copy every column, and the schema's
			' constraints, into the empty typed table added above. Without this step the typed
			' table would have no columns, because the DataTable-based constructor never calls
			' InitClass.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' The column fields can be bound only after the merge has created the columns. Calling
			' InitVars earlier would leave every column field as Nothing.
			InitVars()
        Else
			' With no stored schema, the structure is rebuilt exactly as in the parameterless
			' constructor.
			InitClass()
		End If
		' The serialized row data is read in both branches, after the table structure exists.
		' Moving this call above the structure setup would leave no columns for the incoming
		' values.
		Me.GetSerializationData(info, context)
	End Sub
#End Region

    ''' <summary>
    ''' Rebinds the dataset's table field, and through it every column field, to whatever objects
    ''' are currently in Tables. Deserialization and Clone both need this because their table
    ''' objects are not the ones InitClass created.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup is by name and the result is cast to the typed table. If the name is missing,
        ' the indexer yields Nothing and the field becomes Nothing instead of throwing.
        dt760_279 = CType(Me.Tables("760_279"), _760_279DataTable)
        ' The column fields are rebound only when the table exists, which keeps a schema without
        ' this table from causing a null dereference here.
        If Not (dt760_279) Is Nothing Then dt760_279.InitVars()
    End Sub

	''' <summary>
	''' Builds the structure from code: it sets the name, turns on constraint enforcement, and
	''' creates and registers the typed table whose own InitClass defines all columns and the key.
	''' </summary>
	Private Sub InitClass()
        ' With EnforceConstraints set to True, the unique key defined in the table's InitClass is
        ' checked when rows are added or changed. A duplicate six-part key then raises a
        ' ConstraintException.
        Me.DataSetName = "ds760_279" : Me.EnforceConstraints = True
        ' The typed table must be added to Tables as well as stored in the field. InitVars, Clone
        ' and GetTabellaByType find it only through the Tables collection.
        dt760_279 = New _760_279DataTable() : Me.Tables.Add(dt760_279)
	End Sub

    ''' <summary>
    ''' These are the DataSet hooks that decide whether the Tables and Relations collections are
    ''' persisted as properties. Returning False leaves them out, because the constructors rebuild
    ''' the structure themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
		Return False
	End Function

	Protected Overrides Function ShouldSerializeRelations() As Boolean
		Return False
	End Function

	''' <summary>
	''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly,
	''' so a subclass or base type of objtype does not match. For example, passing
	''' GetType(_760_279DataTable) returns the table held in the field above.
	''' </summary>
	Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
		Dim dt As DataTable
		For Each dt In Me.Tables
			' The match uses Type.Equals instead of assignability. Only a table created as exactly
			' that class qualifies.
			If dt.GetType.Equals(objtype) Then Return DirectCast(dt, DataTableBase)
		Next
		' When no table has that exact type, the result is Nothing and no exception is raised.
		' Callers must test for it.
		Return Nothing
	End Function

    ''' <summary>
    ''' Returns the cached field, not a fresh lookup in Tables. It reflects the last InitClass or
    ''' InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_279() As _760_279DataTable
        Get
            Return Me.dt760_279
        End Get
    End Property

    ''' <summary>
    ''' Produces a structure-only copy with no rows. The typed table field of the copy is then
    ''' rebound so that it points at the copy's own table instead of staying unset.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone creates an instance of the runtime type, so casting to ds760_279
        ' succeeds.
        Dim cln As ds760_279 = CType(MyBase.Clone, ds760_279)
        ' Without this call, the clone's table field and column fields would not refer to the
        ' tables and columns that the cloned dataset actually holds.
        cln.InitVars()
        Return cln
    End Function

#Region "Definizione Datatable"

    ''' <summary>
    ''' Typed table with 33 columns. The column fields are filled either by InitClass (built in
    ''' code) or by InitVars (looked up by name after a merge or clone). The accessor properties,
    ''' the typed rows and FindByKey all read these fields.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_279DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Each column field is set in InitClass or InitVars and read by both the Column accessors
        ''' and every typed row property. If a field is Nothing, the matching row property fails.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiavePadreMov As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcCodEst As DataColumn
        Private dcAnno As DataColumn
        Private dcReddEst As DataColumn
        Private dcImpEst As DataColumn
        Private dcReddComp As DataColumn
        Private dcCrArt165 As DataColumn
        Private dcImpLorda As DataColumn
        Private dcAliquota As DataColumn
        Private dcCalcEccImpNaz As DataColumn
        Private dcEccImpNaz As DataColumn
        Private dcEccImpEst As DataColumn
        Private dcEccImpNazPrec As DataColumn
        Private dcEccImpNazNeg As DataColumn
        Private dcCrEccNazPrec As DataColumn
        Private dcEccImpEstPrec As DataColumn
        Private dcCrEccEstPrec As DataColumn
        Private dcCalcEccImpNazRes As DataColumn
        Private dcEccImpNazRes As DataColumn
        Private dcEccImpEstRes As DataColumn
        Private dcDebito As DataColumn
        Private dcCreInd As DataColumn
        Private dcSys_NumArc As DataColumn
        ''' <summary>
        ''' The auto-increment column takes part in the unique key, so rows that share the first
        ''' five key values stay distinct through this counter.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the columns and the key through InitClass, then sets the same five base-class
        ''' settings as the other constructor. A change to one of those settings has to be repeated
        ''' in both constructors.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_279")
			InitClass()
            ' These base-class values are fixed literals and are identical in both constructors.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Only the table name is taken from the passed table. Columns are not copied and InitClass
		''' is not called, so the columns must come from a later Merge, followed by InitVars.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			MyBase.New(table.TableName)
            ' The settings match the parameterless constructor. A table built this way differs
            ' only in where its columns come from.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
		End Sub

		''' <summary>
		''' Looks up every column by its literal name. A name missing from the schema leaves the
		''' matching field as Nothing rather than raising an error, and the problem surfaces later
		''' in a row accessor.
		''' </summary>
		Friend Sub InitVars()
            ' The names here must match the names used in InitClass exactly, or a deserialized or
            ' cloned table binds Nothing for that column.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            dcChiavePadreMov = Me.Columns("ChiavePadreMov")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalcolo = Me.Columns("Calcolo")
            dcCodEst = Me.Columns("CodEst")
            dcAnno = Me.Columns("Anno")
            dcReddEst = Me.Columns("ReddEst")
            dcImpEst = Me.Columns("ImpEst")
            dcReddComp = Me.Columns("ReddComp")
            dcCrArt165 = Me.Columns("CrArt165")
            dcImpLorda = Me.Columns("ImpLorda")
            dcAliquota = Me.Columns("Aliquota")
            dcCalcEccImpNaz = Me.Columns("CalcEccImpNaz")
            dcEccImpNaz = Me.Columns("EccImpNaz")
            dcEccImpEst = Me.Columns("EccImpEst")
            dcEccImpNazPrec = Me.Columns("EccImpNazPrec")
            dcEccImpNazNeg = Me.Columns("EccImpNazNeg")
            dcCrEccNazPrec = Me.Columns("CrEccNazPrec")
            dcEccImpEstPrec = Me.Columns("EccImpEstPrec")
            dcCrEccEstPrec = Me.Columns("CrEccEstPrec")
            dcCalcEccImpNazRes = Me.Columns("CalcEccImpNazRes")
            dcEccImpNazRes = Me.Columns("EccImpNazRes")
            dcEccImpEstRes = Me.Columns("EccImpEstRes")
            dcDebito = Me.Columns("Debito")
            dcCreInd = Me.Columns("CreInd")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
		End Sub

		''' <summary>
		''' Defines every column in a fixed order and then the composite key. The key line must come
		''' last because it refers to column objects created above.
		''' </summary>
		Private Sub InitClass()
            ' MaxLength limits string length. A value longer than one character in FLAG raises an
            ' ArgumentException when it is stored.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcFLAG.MaxLength = 1 : Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcDatVar.MaxLength = 6 : Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcOraVar.MaxLength = 4 : Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcFlagEdit.MaxLength = 1 : Me.Columns.Add(dcFlagEdit)
            ' The four key-named columns carry an extended property PK set to True. This marker
            ' sits alongside the UniqueConstraint below, which covers two more columns that do not
            ' carry it.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiavePadreDic.MaxLength = 4 : dcChiavePadreDic.ExtendedProperties.Add("PK", True) : Me.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiavePadreCustom.MaxLength = 3 : dcChiavePadreCustom.ExtendedProperties.Add("PK", True) : Me.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiavePadreMov.MaxLength = 4 : dcChiavePadreMov.ExtendedProperties.Add("PK", True) : Me.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiaveCustom.MaxLength = 3 : dcChiaveCustom.ExtendedProperties.Add("PK", True) : Me.Columns.Add(dcChiaveCustom)
            ' Short column. Its row setter accepts only the values 0 and 1; the table itself does
            ' not restrict them.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCalcolo)
            dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcCodEst.MaxLength = 3 : Me.Columns.Add(dcCodEst)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcAnno.MaxLength = 4 : Me.Columns.Add(dcAnno)
            ' The amount columns are Int64. The matching row properties read them through
            ' GetFieldlong, which also receives the bolNegative flag.
            dcReddEst = New DataColumn("ReddEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcReddEst)
            dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcImpEst)
            dcReddComp = New DataColumn("ReddComp", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcReddComp)
            dcCrArt165 = New DataColumn("CrArt165", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCrArt165)
            dcImpLorda = New DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcImpLorda)
            ' The only Decimal column. The row reads it through GetFieldDec and not through the
            ' Long helper.
            dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcAliquota)
            dcCalcEccImpNaz = New DataColumn("CalcEccImpNaz", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCalcEccImpNaz)
            dcEccImpNaz = New DataColumn("EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpNaz)
            dcEccImpEst = New DataColumn("EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpEst)
            dcEccImpNazPrec = New DataColumn("EccImpNazPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpNazPrec)
            dcEccImpNazNeg = New DataColumn("EccImpNazNeg", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpNazNeg)
            dcCrEccNazPrec = New DataColumn("CrEccNazPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCrEccNazPrec)
            dcEccImpEstPrec = New DataColumn("EccImpEstPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpEstPrec)
            dcCrEccEstPrec = New DataColumn("CrEccEstPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCrEccEstPrec)
            dcCalcEccImpNazRes = New DataColumn("CalcEccImpNazRes", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCalcEccImpNazRes)
            dcEccImpNazRes = New DataColumn("EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpNazRes)
            dcEccImpEstRes = New DataColumn("EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcEccImpEstRes)
            dcDebito = New DataColumn("Debito", GetType(System.Int64), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcDebito)
            dcCreInd = New DataColumn("CreInd", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : Me.Columns.Add(dcCreInd)
            ' A three-character string. It forms the fifth part of the composite key.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcSys_NumArc.MaxLength = 3 : Me.Columns.Add(dcSys_NumArc)
            ' Each new row gets the next counter value automatically: the first row added to an
            ' empty table gets 1, the second gets 2, and so on, because seed and step are both 1.
            ' Nulls are rejected.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element) : dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1 : Me.Columns.Add(dcSys_Identity)
            ' Nulls are rejected, but there is no default or auto-increment. The caller must set
            ' this value before the row is added.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element) : dcSys_NumDic.AllowDBNull = False : Me.Columns.Add(dcSys_NumDic)
            ' The True argument makes this constraint the table's primary key over six columns in
            ' this order. Becoming key columns also makes them non-nullable, and Rows.Find in
            ' FindByKey depends on this key.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_279", New DataColumn() {dcChiavePadreDic, _
                                                                            dcChiavePadreCustom, _
                                                                            dcChiavePadreMov, _
                                                                            dcChiaveCustom, _
                                                                            dcSys_NumArc, _
                                                                            dcSys_Identity}, True))
        End Sub

#Region "Accessors datatable"

        ''' <summary>
        ''' Each Column accessor returns the cached field. It is Nothing until InitClass or InitVars
        ''' has run for this table instance.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return dcChiavePadreMov
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return dcCodEst
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property ReddEstColumn() As DataColumn
            Get
                Return dcReddEst
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return dcImpEst
            End Get
        End Property

        Public ReadOnly Property ReddCompColumn() As DataColumn
            Get
                Return dcReddComp
            End Get
        End Property

        Public ReadOnly Property CrArt165Column() As DataColumn
            Get
                Return dcCrArt165
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As DataColumn
            Get
                Return dcImpLorda
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property CalcEccImpNazColumn() As DataColumn
            Get
                Return dcCalcEccImpNaz
            End Get
        End Property

        Public ReadOnly Property EccImpNazColumn() As DataColumn
            Get
                Return dcEccImpNaz
            End Get
        End Property

        Public ReadOnly Property EccImpEstColumn() As DataColumn
            Get
                Return dcEccImpEst
            End Get
        End Property

        Public ReadOnly Property EccImpNazPrecColumn() As DataColumn
            Get
                Return dcEccImpNazPrec
            End Get
        End Property

        Public ReadOnly Property EccImpNazNegColumn() As DataColumn
            Get
                Return dcEccImpNazNeg
            End Get
        End Property

        Public ReadOnly Property CrEccNazPrecColumn() As DataColumn
            Get
                Return dcCrEccNazPrec
            End Get
        End Property

        Public ReadOnly Property EccImpEstPrecColumn() As DataColumn
            Get
                Return dcEccImpEstPrec
            End Get
        End Property

        Public ReadOnly Property CrEccEstPrecColumn() As DataColumn
            Get
                Return dcCrEccEstPrec
            End Get
        End Property

        Public ReadOnly Property CalcEccImpNazResColumn() As DataColumn
            Get
                Return dcCalcEccImpNazRes
            End Get
        End Property

        Public ReadOnly Property EccImpNazResColumn() As DataColumn
            Get
                Return dcEccImpNazRes
            End Get
        End Property

        Public ReadOnly Property EccImpEstResColumn() As DataColumn
            Get
                Return dcEccImpEstRes
            End Get
        End Property

        Public ReadOnly Property DebitoColumn() As DataColumn
            Get
                Return dcDebito
            End Get
        End Property

        Public ReadOnly Property CreIndColumn() As DataColumn
            Get
                Return dcCreInd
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

        ''' <summary>
        ''' The last accessor. Like the others, it exposes the field that the typed row properties
        ''' use to index their values.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property
#End Region

        ''' <summary>
        ''' The number of rows in the Rows collection, including rows marked Deleted, because
        ''' DataRowCollection counts them until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
			Get
				Return Me.Rows.Count
			End Get
		End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result to the typed row. An index outside 0 to
        ''' Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_279Row
			Get
                Return DirectCast(Me.Rows(index), _760_279Row)
			End Get
		End Property

		''' <summary>
		''' Same pattern as the dataset Clone: it copies the structure and then rebinds the column
		''' fields so that they point at the clone's own columns.
		''' </summary>
		Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_279DataTable = CType(MyBase.Clone, _760_279DataTable)
			cln.InitVars() : Return cln
		End Function

        ''' <summary>
        ''' Returns a detached typed row that carries the table's defaults and the next
        ''' auto-increment value. It is not part of Rows until it is passed to Add_760_279Row.
        ''' </summary>
        Public Function New_760_279Row() As _760_279Row
            Return DirectCast(Me.NewRow, _760_279Row)
		End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. The row does not stay
        ''' behind in a Deleted state for a later update pass.
        ''' </summary>
        Public Sub Remove_760_279Row(ByVal row As _760_279Row)
			Me.Rows.Remove(row)
		End Sub

        ''' <summary>
        ''' Adding checks the six-part key while constraints are enforced. A row whose key
        ''' duplicates an existing row raises a ConstraintException and is not added.
        ''' </summary>
        Public Sub Add_760_279Row(ByVal row As _760_279Row)
            Me.Rows.Add(row)
		End Sub

		''' <summary>
		''' Enumerates the Rows collection directly. Each item is a _760_279Row because rows are
		''' always created through NewRowFromBuilder.
		''' </summary>
		Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			Return Me.Rows.GetEnumerator()
		End Function

		''' <summary>
		''' The DataTable calls this factory whenever it creates a row. That is why every row in
		''' this table can be cast to _760_279Row.
		''' </summary>
		Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
			Return New _760_279Row(builder)
		End Function

		''' <summary>
		''' Tells DataTable which row type to use when it builds typed row arrays, for example in
		''' Select results.
		''' </summary>
		Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_279Row)
		End Function

		''' <summary>
		''' Finds a row by the full primary key. The six values must be given in the same order as
		''' the columns in the UniqueConstraint, and the result is Nothing when no row matches.
		''' </summary>
		Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_279Row
            ' The array order matches the key order: ChiavePadreDic, ChiavePadreCustom,
            ' ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity. Swapping two values searches
            ' for a different key.
            Return DirectCast(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_279Row)
		End Function
    End Class

#End Region

#Region "Definizione DataRow"

    ''' <summary>
    ''' Typed row whose properties read and write through the base helpers, using the column objects
    ''' cached on the owning table. Two setters reject values outside a fixed list.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_279Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, cached once so that every property can reach its column fields without
        ''' casting Me.Table again.
        ''' </summary>
        Private dt760_279 As _760_279DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
			MyBase.New(rb)
            ' The row builder has already tied this row to its table, so Me.Table is the typed
            ' table and the cast succeeds.
            dt760_279 = CType(Me.Table, _760_279DataTable)
		End Sub

#Region "Accessors datarow"

        Public Property FLAG() As String
            Get
                ' Each getter passes the current value and the column name to a base helper that
                ' matches the column type. This property uses GetFieldString.
                Return Me.GetFieldString(Me(dt760_279.FLAGColumn), dt760_279.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter passes the column's current value, the new value and the column name
                ' to the base SetField.
                Me.SetField(Me(dt760_279.FLAGColumn), Value, dt760_279.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.DatVarColumn), dt760_279.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.DatVarColumn), Value, dt760_279.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.OraVarColumn), dt760_279.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.OraVarColumn), Value, dt760_279.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.FlagEditColumn), dt760_279.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.FlagEditColumn), Value, dt760_279.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.ChiavePadreDicColumn), dt760_279.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.ChiavePadreDicColumn), Value, dt760_279.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.ChiavePadreCustomColumn), dt760_279.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.ChiavePadreCustomColumn), Value, dt760_279.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.ChiavePadreMovColumn), dt760_279.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.ChiavePadreMovColumn), Value, dt760_279.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.ChiaveCustomColumn), dt760_279.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.ChiaveCustomColumn), Value, dt760_279.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other Short properties, this setter limits input to 0 or 1.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_279.CalcoloColumn), dt760_279.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the value. For example, 1 becomes
                ' "1", which is found, so the value is stored. 2 becomes "2", which is not found,
                ' so the value is rejected. 10 becomes "10", which is not a substring of "0|1", so
                ' it is rejected too.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a message box naming the value and the column, and
                    ' then returns. The stored field keeps its old value and no exception reaches
                    ' the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_279", Value.ToString))
                Else
                    ' Only values that pass the check reach SetField.
                    Me.SetField(Me(dt760_279.CalcoloColumn), Value, dt760_279.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.CodEstColumn), dt760_279.CodEstColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.CodEstColumn), Value, dt760_279.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.AnnoColumn), dt760_279.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.AnnoColumn), Value, dt760_279.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property ReddEst() As Long
            Get
                ' The parameterless getter always passes False as bolNegative. It returns the same
                ' result as calling ReddEst(False).
                Return Me.GetFieldlong(Me(dt760_279.ReddEstColumn), dt760_279.ReddEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.ReddEstColumn), Value, dt760_279.ReddEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload hands the caller's bolNegative flag to GetFieldlong unchanged. Every Long
        ''' and Decimal property has the same pair of forms.
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ReddEstColumn), dt760_279.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ImpEstColumn), dt760_279.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.ImpEstColumn), Value, dt760_279.ImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ImpEstColumn), dt760_279.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddComp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ReddCompColumn), dt760_279.ReddCompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.ReddCompColumn), Value, dt760_279.ReddCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ReddComp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ReddCompColumn), dt760_279.ReddCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrArt165() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.CrArt165Column), dt760_279.CrArt165Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.CrArt165Column), Value, dt760_279.CrArt165Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CrArt165(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.CrArt165Column), dt760_279.CrArt165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ImpLordaColumn), dt760_279.ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.ImpLordaColumn), Value, dt760_279.ImpLordaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.ImpLordaColumn), dt760_279.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Decimal column follows the same two-form pattern, with GetFieldDec in place of
        ''' GetFieldlong.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_279.AliquotaColumn), dt760_279.AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(dt760_279.AliquotaColumn), Value, dt760_279.AliquotaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt760_279.AliquotaColumn), dt760_279.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Short setter has no list check. Any Short value reaches SetField, unlike Calcolo
        ''' and CreInd.
        ''' </summary>
        Public Property CalcEccImpNaz() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_279.CalcEccImpNazColumn), dt760_279.CalcEccImpNazColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_279.CalcEccImpNazColumn), Value, dt760_279.CalcEccImpNazColumn.ColumnName)
            End Set
        End Property

        Public Property EccImpNaz() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazColumn), dt760_279.EccImpNazColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpNazColumn), Value, dt760_279.EccImpNazColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazColumn), dt760_279.EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpEstColumn), dt760_279.EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpEstColumn), Value, dt760_279.EccImpEstColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpEstColumn), dt760_279.EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazPrecColumn), dt760_279.EccImpNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpNazPrecColumn), Value, dt760_279.EccImpNazPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazPrecColumn), dt760_279.EccImpNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpNazNeg() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazNegColumn), dt760_279.EccImpNazNegColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpNazNegColumn), Value, dt760_279.EccImpNazNegColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpNazNeg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazNegColumn), dt760_279.EccImpNazNegColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrEccNazPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.CrEccNazPrecColumn), dt760_279.CrEccNazPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.CrEccNazPrecColumn), Value, dt760_279.CrEccNazPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CrEccNazPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.CrEccNazPrecColumn), dt760_279.CrEccNazPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpEstPrecColumn), dt760_279.EccImpEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpEstPrecColumn), Value, dt760_279.EccImpEstPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpEstPrecColumn), dt760_279.EccImpEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CrEccEstPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.CrEccEstPrecColumn), dt760_279.CrEccEstPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.CrEccEstPrecColumn), Value, dt760_279.CrEccEstPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CrEccEstPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.CrEccEstPrecColumn), dt760_279.CrEccEstPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcEccImpNazRes() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_279.CalcEccImpNazResColumn), dt760_279.CalcEccImpNazResColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_279.CalcEccImpNazResColumn), Value, dt760_279.CalcEccImpNazResColumn.ColumnName)
            End Set
        End Property

        Public Property EccImpNazRes() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazResColumn), dt760_279.EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpNazResColumn), Value, dt760_279.EccImpNazResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpNazResColumn), dt760_279.EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImpEstRes() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpEstResColumn), dt760_279.EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.EccImpEstResColumn), Value, dt760_279.EccImpEstResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.EccImpEstResColumn), dt760_279.EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Debito() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.DebitoColumn), dt760_279.DebitoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_279.DebitoColumn), Value, dt760_279.DebitoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Debito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_279.DebitoColumn), dt760_279.DebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This setter allows three values, 0, 1 and 2, checked in the same substring style as
        ''' Calcolo.
        ''' </summary>
        Public Property CreInd() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_279.CreIndColumn), dt760_279.CreIndColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example, 2 is found in "0|1|2" and is stored. 3 is not found, so the message
                ' box appears and the field keeps its previous value.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreInd della tabella 760_279", Value.ToString))
                Else
                    Me.SetField(Me(dt760_279.CreIndColumn), Value, dt760_279.CreIndColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_279.Sys_NumArcColumn), dt760_279.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_279.Sys_NumArcColumn), Value, dt760_279.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally the auto-increment assigns this value. Setting it by hand changes a key column,
        ''' and the unique key is checked again if the row is already in the table.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_279.Sys_IdentityColumn), dt760_279.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing a value that duplicates another row's key, while the row is attached and
                ' constraints are enforced, raises a ConstraintException.
                Me.SetField(Me(dt760_279.Sys_IdentityColumn), Value, dt760_279.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This column rejects nulls and has no auto-increment, so this setter is the only way a
        ''' new row gets a valid value before it is added.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_279.Sys_NumDicColumn), dt760_279.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_279.Sys_NumDicColumn), Value, dt760_279.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
