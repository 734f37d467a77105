' Holds one typed table named "760_018" inside a serializable DataSet, with typed row accessors
' over that table's columns. A fresh instance builds the table and all its columns in InitClass. A
' deserialized instance instead reads an XML schema and merges it into a column-less typed table,
' then loads row data. Whenever a table is created without its InitClass, as after that merge or
' after Clone, InitVars must run to rebind the cached table and column fields. Each row caches its
' owning table and reaches every column through that table's accessors.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports System.IO
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The debugger steps over the members of this class and bridator nested classes.
''' </summary>
<Serializable(), DebuggerStepThrough()>
Public Class ds760_018
    Inherits DataSetBase

    ''' <summary>
    ''' Builds the empty layout directly, so _760_018 and every column accessor are usable as soon
    ''' as the constructor returns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Runs when a serialized instance is rebuilt: first the schema is restored, then the rows.
    ''' Both steps need the table and its columns to exist before GetSerializationData fills them.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' GetValue throws SerializationException when the "XmlSchema" entry is absent. So the Else
        ' branch below runs only when the entry exists and holds Nothing, not when it is missing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            ' The scratch DataSet only carries the schema. Its tables serve as templates for the
            ' typed table and as the source of the merge that follows.
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

            ' When the schema has no "760_018" table, no typed table is added here. InitVars then
            ' leaves the dataset's cached table field Nothing.
            If Not (ds.Tables("760_018") Is Nothing) Then
                Me.Tables.Add(New _760_018DataTable(ds.Tables("760_018")))
            End If

            ' The name and constraint setting come from the stored schema rather than the defaults
            ' in InitClass, so a deserialized copy keeps whatever the serialized instance had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' MissingSchemaAction.Add creates the columns the empty typed table lacks, so the
            ' merge also fills in bridator layout. With preserveChanges False, incoming values
            ' overwrite rows that match on the primary key.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table field and its column fields to the columns the merge just
            ' created. Without this, _760_018 returns Nothing and every typed row property fails.
            InitVars()
        Else
            ' No stored schema, so the default layout is built exactly as in the public
            ' constructor.
            InitClass()
        End If

        ' Loads the row data after the schema is in place in both branches. Moving it before the
        ' branch would leave no columns to receive the values.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Safe to call again after any operation that replaces the table object. It looks the table up
    ''' by name, and when none is found it leaves the field Nothing and skips the column rebinding.
    ''' </summary>
    Friend Sub InitVars()
        dt760_018 = CType(Me.Tables("760_018"), _760_018DataTable)
        If Not (dt760_018 Is Nothing) Then
            dt760_018.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Used only when no schema is supplied. EnforceConstraints True means the unique key on the
    ''' table is checked as each row is added, not deferred.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_018"
        Me.EnforceConstraints = True

        dt760_018 = New _760_018DataTable
        Me.Tables.Add(dt760_018)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization. The
    ''' constructors rebuild the table themselves, so writing it out would only duplicate it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables: there are no relations to persist, and the layout
    ''' comes from the constructors.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type, so a subclass of objtype does not match. It returns the
    ''' first matching table, or Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each tmptable As DataTable In Tables
            If (tmptable.GetType Is objtype) Then
                Return CType(tmptable, DataTableBase)
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a live lookup. After a merge or clone it is only correct once
    ''' InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_018() As _760_018DataTable
        Get
            Return dt760_018
        End Get
    End Property

    ''' <summary>
    ''' The base clone creates a new table object, so the copied instance's cached field must be
    ''' rebound. Without InitVars, _760_018 on the copy would be Nothing or would point away from
    ''' the cloned table.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim tmpDataSet As ds760_018 = CType(MyBase.Clone, ds760_018)
        tmpDataSet.InitVars()

        Return tmpDataSet
    End Function

    ''' <summary>
    ''' The cached table reference is not persisted itself. It is re-derived by InitClass or
    ''' InitVars in every constructor path.
    ''' </summary>
    <NonSerialized()> _
    Private dt760_018 As _760_018DataTable

    ''' <summary>
    ''' Typed table whose layout is defined in InitClass and whose rows are created as _760_018Row.
    ''' Enumerating it with For Each yields its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_018DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the full column set and key. The metadata assignments that follow must stay
        ''' identical to those in the other constructor, or tables created by deserialization will
        ''' differ from fresh ones.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_018")
            Me.InitClass()

            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' This constructor does not call InitClass, so the table starts with no columns. Bridator
        ''' columns arrive through the Merge in the dataset's deserialization constructor, and
        ''' InitVars must run after that Merge, or every typed column field stays Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name of the template table is taken here; its columns are not copied.
            MyBase.New(table.TableName)

            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Looks up columns by name, so the names here must match those in InitClass. A column
        ''' missing from a merged schema leaves bridator field Nothing, and only the matching row
        ''' property fails.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup returns Nothing if the named column is absent, and the column fields are
            ' assigned in the same order InitClass creates them.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcMese = MyBase.Columns("Mese")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcRitenute = MyBase.Columns("Ritenute")
            Me.dcRestituzioni = MyBase.Columns("Restituzioni")
            Me.dcCreImp = MyBase.Columns("CreImp")
            Me.dcImpVers = MyBase.Columns("ImpVers")
            Me.dcInteressi = MyBase.Columns("Interessi")
            Me.dcRavvedimento = MyBase.Columns("Ravvedimento")
            Me.dcNote = MyBase.Columns("Note")
            Me.dcCodTrib = MyBase.Columns("CodTrib")
            Me.dcDataVers = MyBase.Columns("DataVers")
            Me.dcArticolo = MyBase.Columns("Articolo")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' The MaxLength values below are enforced by DataColumn: assigning a longer string throws
        ''' ArgumentException. For example, "AB" into FLAG, whose limit is 1, fails, while "A"
        ''' succeeds.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is metadata only and creates no constraint. The key
            ' actually enforced is the six-column constraint at the end of this method, which also
            ' covers Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo is Int16, so values outside -32768 to 32767 cannot be stored; the typed
            ' Calcolo property on the row uses Short to match.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcMese = New DataColumn("Mese", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcMese.MaxLength = 2
            MyBase.Columns.Add(Me.dcMese)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            ' The decimal columns have no length limit. Their row properties also expose an
            ' overload that passes a bolNegative flag to GetFieldDec.
            Me.dcRitenute = New DataColumn("Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRitenute)
            Me.dcRestituzioni = New DataColumn("Restituzioni", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRestituzioni)
            Me.dcCreImp = New DataColumn("CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImp)
            Me.dcImpVers = New DataColumn("ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpVers)
            Me.dcInteressi = New DataColumn("Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInteressi)
            Me.dcRavvedimento = New DataColumn("Ravvedimento", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRavvedimento.MaxLength = 1
            MyBase.Columns.Add(Me.dcRavvedimento)
            Me.dcNote = New DataColumn("Note", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcNote.MaxLength = 11
            MyBase.Columns.Add(Me.dcNote)
            Me.dcCodTrib = New DataColumn("CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodTrib)
            Me.dcDataVers = New DataColumn("DataVers", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVers.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataVers)
            Me.dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 2
            MyBase.Columns.Add(Me.dcArticolo)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is filled by the table itself. With seed 1 and step 1, the first row
            ' created gets 1, the next 2, and so on, even when a created row is never added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and rejects DBNull, so callers must set it before the row
            ' is added or the add fails.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' Passing True makes this constraint the table's primary key, so the six columns
            ' become non-nullable and FindByKey can use Rows.Find. Two rows may share the first
            ' five values only if their Sys_Identity differs.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_018", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors from here on return the cached fields. Each is Nothing if InitVars
        ''' ran on a table lacking that column.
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

        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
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

        Public ReadOnly Property MeseColumn() As DataColumn
            Get
                Return Me.dcMese
            End Get
        End Property

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Public ReadOnly Property RitenuteColumn() As DataColumn
            Get
                Return Me.dcRitenute
            End Get
        End Property

        Public ReadOnly Property RestituzioniColumn() As DataColumn
            Get
                Return Me.dcRestituzioni
            End Get
        End Property

        Public ReadOnly Property CreImpColumn() As DataColumn
            Get
                Return Me.dcCreImp
            End Get
        End Property

        Public ReadOnly Property ImpVersColumn() As DataColumn
            Get
                Return Me.dcImpVers
            End Get
        End Property

        Public ReadOnly Property InteressiColumn() As DataColumn
            Get
                Return Me.dcInteressi
            End Get
        End Property

        Public ReadOnly Property RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcRavvedimento
            End Get
        End Property

        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.dcNote
            End Get
        End Property

        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property

        Public ReadOnly Property DataVersColumn() As DataColumn
            Get
                Return Me.dcDataVers
            End Get
        End Property

        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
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

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count

            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a _760_018Row.
        ''' An index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public ReadOnly Property Item(ByVal index As Integer) As _760_018Row
            Get
                Return CType(Me.Rows(index), _760_018Row)
            End Get
        End Property

        ''' <summary>
        ''' The base clone copies the columns into a new table object, so InitVars must rebind the
        ''' column fields. Otherwise the clone's accessors would be Nothing or would point at the
        ''' source table's columns.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim tmpDataTable As _760_018DataTable = CType(MyBase.Clone, _760_018DataTable)
            tmpDataTable.InitVars()

            Return tmpDataTable
        End Function

        ''' <summary>
        ''' The row is detached until Add_760_018Row is called, but it already holds bridator
        ''' Sys_Identity value. Discarding it still uses up that number.
        ''' </summary>
        Public Function New_760_018Row() As _760_018Row
            Return CType(Me.NewRow, _760_018Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection immediately rather than marking it
        ''' Deleted. No pending deletion is left for change tracking to see afterward.
        ''' </summary>
        Public Sub Remove_760_018Row(ByVal row As _760_018Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the constraint checks. A duplicate six-column key raises ConstraintException
        ''' while constraints are enforced, and a null in Sys_NumDic or in any key column is
        ''' rejected.
        ''' </summary>
        Public Sub Add_760_018Row(ByVal row As _760_018Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The enumerator yields rows typed as Object. Callers cast each one to _760_018Row, which
        ''' always succeeds for rows of this table.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' This override is what makes NewRow and row loading produce _760_018Row instances. The
        ''' casts in New_760_018Row and Item depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_018Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it where it needs the row
        ''' type, for example when building row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_018Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the order of the key columns in the constraint from InitClass.
        ''' Returns Nothing when no row matches; Rows.Find throws MissingPrimaryKeyException if the
        ''' table has no primary key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_018Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_018Row)
        End Function

        ''' <summary>
        ''' Cached column fields, set by InitClass or InitVars. The row properties reach their
        ''' columns only through these fields.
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
        Private dcMese As DataColumn
        Private dcAnno As DataColumn
        Private dcRitenute As DataColumn
        Private dcRestituzioni As DataColumn
        Private dcCreImp As DataColumn
        Private dcImpVers As DataColumn
        Private dcInteressi As DataColumn
        Private dcRavvedimento As DataColumn
        Private dcNote As DataColumn
        Private dcCodTrib As DataColumn
        Private dcDataVers As DataColumn
        Private dcArticolo As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

    End Class

    ''' <summary>
    ''' Typed row; each property reads or writes one column through the base helpers and passes the
    ''' column name along with the value.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_018Row
        Inherits DataRowBase

        ''' <summary>
        ''' Caches the typed table so that every property reaches bridator column through it. This
        ''' holds only while the row is built by a _760_018DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' A row can only come from this table's NewRowFromBuilder, so the cast to
            ' _760_018DataTable holds for every instance.
            MyBase.New(rb)
            Me.dt760_018 = CType(Me.Table, _760_018DataTable)

        End Sub

        Public Property FLAG() As String
            Get
                ' Me(column) supplies the raw stored value, and GetFieldString receives it
                ' together with the column name. That combination is the pattern every getter
                ' below follows.
                Return Me.GetFieldString(Me(Me.dt760_018.FLAGColumn), Me.dt760_018.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField gets the current value, the new value and the column name. Writing a
                ' string longer than the column's MaxLength still fails at the DataColumn.
                Me.SetField(Me(Me.dt760_018.FLAGColumn), Value, Me.dt760_018.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.DatVarColumn), Me.dt760_018.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.DatVarColumn), Value, Me.dt760_018.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.OraVarColumn), Me.dt760_018.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.OraVarColumn), Value, Me.dt760_018.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.FlagEditColumn), Me.dt760_018.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.FlagEditColumn), Value, Me.dt760_018.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is part of the primary key. Changing it on a row already in the table
        ''' must keep the six key values unique, or a ConstraintException follows while constraints
        ''' are enforced.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.ChiavePadreDicColumn), Me.dt760_018.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.ChiavePadreDicColumn), Value, Me.dt760_018.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.ChiavePadreCustomColumn), Me.dt760_018.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.ChiavePadreCustomColumn), Value, Me.dt760_018.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.ChiavePadreMovColumn), Me.dt760_018.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.ChiavePadreMovColumn), Value, Me.dt760_018.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.ChiaveCustomColumn), Me.dt760_018.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.ChiaveCustomColumn), Value, Me.dt760_018.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter uses GetFieldShort to match the Int16 column type.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_018.CalcoloColumn), Me.dt760_018.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dt760_018.CalcoloColumn), Value, Me.dt760_018.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property Mese() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.MeseColumn), Me.dt760_018.MeseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.MeseColumn), Value, Me.dt760_018.MeseColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.AnnoColumn), Me.dt760_018.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.AnnoColumn), Value, Me.dt760_018.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter always passes False as the flag to GetFieldDec.
        ''' </summary>
        Public Property Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.RitenuteColumn), Me.dt760_018.RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_018.RitenuteColumn), Value, Me.dt760_018.RitenuteColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload passes the caller's bolNegative through unchanged; apart from that flag it
        ''' reads the same column as the property above.
        ''' </summary>
        Public ReadOnly Property Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.RitenuteColumn), Me.dt760_018.RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Restituzioni() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.RestituzioniColumn), Me.dt760_018.RestituzioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_018.RestituzioniColumn), Value, Me.dt760_018.RestituzioniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Restituzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.RestituzioniColumn), Me.dt760_018.RestituzioniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.CreImpColumn), Me.dt760_018.CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_018.CreImpColumn), Value, Me.dt760_018.CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.CreImpColumn), Me.dt760_018.CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.ImpVersColumn), Me.dt760_018.ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_018.ImpVersColumn), Value, Me.dt760_018.ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.ImpVersColumn), Me.dt760_018.ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.InteressiColumn), Me.dt760_018.InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_018.InteressiColumn), Value, Me.dt760_018.InteressiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_018.InteressiColumn), Me.dt760_018.InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.RavvedimentoColumn), Me.dt760_018.RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.RavvedimentoColumn), Value, Me.dt760_018.RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.NoteColumn), Me.dt760_018.NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.NoteColumn), Value, Me.dt760_018.NoteColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.CodTribColumn), Me.dt760_018.CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.CodTribColumn), Value, Me.dt760_018.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.DataVersColumn), Me.dt760_018.DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.DataVersColumn), Value, Me.dt760_018.DataVersColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.ArticoloColumn), Me.dt760_018.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.ArticoloColumn), Value, Me.dt760_018.ArticoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key, so its 3-character limit and the uniqueness rule
        ''' both apply on every assignment.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_018.Sys_NumArcColumn), Me.dt760_018.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_018.Sys_NumArcColumn), Value, Me.dt760_018.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The setter can overwrite the auto-assigned number. Because Sys_Identity is in the key, a
        ''' value already used by another row with the same other five key values is rejected.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_018.Sys_IdentityColumn), Me.dt760_018.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_018.Sys_IdentityColumn), Value, Me.dt760_018.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Since Sys_NumDic disallows DBNull, a row must have this property set before
        ''' Add_760_018Row.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_018.Sys_NumDicColumn), Me.dt760_018.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_018.Sys_NumDicColumn), Value, Me.dt760_018.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Set once in the constructor and used by every property, so each access reaches its
        ''' column without a lookup by name.
        ''' </summary>
        Private dt760_018 As _760_018DataTable

    End Class

End Class
