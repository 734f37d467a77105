' Defines a typed DataSet that holds a single table named 760_020, plus a nested typed table class
' that builds and exposes its columns and a typed row class that reads and writes each field
' through the DataRowBase helpers. The set is built either from code through InitClass, or from
' serialized data: a schema string is read and merged in, and then the row data is loaded. The set
' and each row cache a reference to the typed table, and the table caches its DataColumn objects
' in the dc fields. InitVars must refresh these cached fields after any step that replaces the
' underlying objects, which is why deserialization and both Clone overrides call it. Rows are
' keyed by six columns that FindByKey searches in a fixed order.
Imports System.Runtime.Serialization

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the set go through .NET serialization, which reaches the protected constructor
''' below; DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_020
    Inherits DataSetBase

    ''' <summary>
    ''' Normal construction builds the whole schema from code through InitClass and loads no data.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        InitClass()

    End Sub

    ''' <summary>
    ''' Deserialization constructor. It expects an entry named XmlSchema in info, and GetValue
    ''' throws SerializationException if that entry is absent. An entry that holds Nothing selects
    ''' the InitClass branch instead.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added before Merge, so Merge finds a table with the same name and
            ' adds the schema's columns into it rather than creating a plain DataTable. If the
            ' schema has no 760_020 table, nothing typed is added here.
            If Not ds.Tables("760_020") Is Nothing Then Me.Tables.Add(New _760_020DataTable(ds.Tables("760_020")))

            ' Name and constraint setting are copied from the schema, so the rebuilt set keeps the
            ' sender's values rather than the ones InitClass would assign.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, Merge adds any columns,
            ' constraints and extra tables the schema describes that are not yet present.
            Me.Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must follow Merge: only now do the typed table's columns exist, so the column fields
            ' can be bound by name.
            InitVars()
        Else
            InitClass()
        End If

        ' Loads the row data from info into the tables prepared above; it runs on both branches,
        ' so the schema must be in place before this call.
        Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table field and, through it, the table's column fields by name. It is
    ''' needed whenever the table and column objects are not the ones InitClass created, as after
    ''' deserialization and Clone.
    ''' </summary>
    Friend Sub InitVars()

        ' A missing table gives Nothing, and the next line then skips column binding. A table of
        ' that name that is not the typed class makes this cast throw InvalidCastException.
        Me.dt760_020 = CType(Me.Tables("760_020"), _760_020DataTable)

        If Not Me.dt760_020 Is Nothing Then Me.dt760_020.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the schema from code: it names the set, turns on constraint checking and adds one new
    ''' typed table whose constructor creates every column.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_020"
        ' While this is False, rows with duplicate or null keys can be added; setting it back to
        ' True rechecks every row and throws ConstraintException if any row breaks a constraint.
        Me.EnforceConstraints = True

        Me.dt760_020 = New _760_020DataTable()
        Me.Tables.Add(Me.dt760_020)

    End Sub

    ''' <summary>
    ''' Returning False reports that the Tables and Relations properties need not be serialized as
    ''' properties. The schema and data travel through the XmlSchema entry and GetSerializationData
    ''' instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' A linear scan that returns the first table whose runtime type equals objtype exactly.
    ''' Object.Equals on Type objects compares identity, so a subclass of objtype does not match,
    ''' and Nothing is returned when no table matches. With only the table from InitClass,
    ''' GetType(_760_020DataTable) returns that table and any other type returns Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        For Each objdatatable As DataTable In Tables
            If Object.Equals(objdatatable.GetType, objtype) Then
                Return CType(objdatatable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Cached typed table, set in InitClass or InitVars. It is Nothing when a deserialized schema
    ''' lacked the table, and the _760_020 property then returns Nothing.
    ''' </summary>
    Private dt760_020 As _760_020DataTable
    Public ReadOnly Property _760_020() As _760_020DataTable
        Get
            Return Me.dt760_020
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema into a new ds760_020 without rows; InitVars then points the
    ''' clone's cached fields at its own table and columns, not at this instance's.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim tmpClone As ds760_020
        tmpClone = CType(MyBase.Clone, ds760_020)
        ' Without this call, the clone's _760_020 property would not be rebound to the clone's own
        ' table.
        tmpClone.InitVars()
        Return tmpClone
    End Function

    ''' <summary>
    ''' Typed table for the withholding payment rows. Bridator columns are exposed through the
    ''' *Column properties and bridator rows are created as _760_020Row.
    ''' </summary>
    <DebuggerStepThrough()> _
      Public Class _760_020DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Constructor for sets built from code: it passes the table name to the base and creates
        ''' every column through InitClass.
        ''' </summary>
        Friend Sub New()
            ' The name 760_020 must match the name looked up by the set's InitVars and by its
            ' deserialization constructor; if the names differ, the typed table is never found.
            MyBase.New("760_020")
            InitClass()
            ' The same five base-class settings are repeated in the deserialization constructor,
            ' so a change here must also be made there.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used during deserialization. Only the name is taken from the given table. Bridator
        ''' columns are not copied, so the column fields stay Nothing until the owning set calls
        ''' InitVars after Merge.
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
        ''' Looks up each column by name. A column missing from the schema leaves bridator field
        ''' Nothing, and the matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()

            ' The list must cover the same 23 names that InitClass creates; a column added there
            ' but not here is not rebound after Clone or deserialization.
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

        Private Sub InitClass()

            ' Each column has no expression and is mapped as an XML element. String columns get a
            ' MaxLength, and assigning a longer string throws ArgumentException; with MaxLength 1,
            ' FLAG accepts "A" but rejects "AB".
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
            ' The PK extended property is metadata only, and DataTable does not act on it. The key
            ' that is enforced is the constraint at the end of this method, which also includes
            ' Sys_NumArc and Sys_Identity, and neither of those carries the marker.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreMov.MaxLength = 4
            Me.dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreMov)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' Int16 matches the Short type that the row's Calcolo property reads back through
            ' GetFieldShort.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)

            Me.dcMese = New DataColumn("Mese", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcMese.MaxLength = 2
            MyBase.Columns.Add(Me.dcMese)

            Me.dcAnno = New DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)

            ' Decimal columns get no MaxLength, since that limit applies only to strings. The four
            ' amount columns are read through GetFieldDec, either with False or with a flag the
            ' caller passes.
            Me.dcRitenute = New DataColumn("Ritenute", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRitenute)

            Me.dcCreImp = New DataColumn("CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCreImp)

            Me.dcImpVers = New DataColumn("ImpVers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpVers)

            Me.dcInteressi = New DataColumn("Interessi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInteressi)

            Me.dcRavvedimento = New DataColumn("Ravvedimento", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcRavvedimento.MaxLength = 1
            MyBase.Columns.Add(Me.dcRavvedimento)

            Me.dcNote = New DataColumn("Note", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcNote.MaxLength = 11
            MyBase.Columns.Add(Me.dcNote)

            Me.dcCodTrib = New DataColumn("CodTrib", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcCodTrib.MaxLength = 4
            MyBase.Columns.Add(Me.dcCodTrib)

            Me.dcDataVers = New DataColumn("DataVers", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcDataVers.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataVers)

            Me.dcArticolo = New DataColumn("Articolo", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcArticolo.MaxLength = 2
            MyBase.Columns.Add(Me.dcArticolo)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' The table fills this value itself: each NewRow takes the next number, starting at 1
            ' and rising by 1, so three new rows get 1, 2 and 3. Removing rows does not reset the
            ' counter. Because the column is part of the key, this numbering keeps rows distinct
            ' even when the other five key values repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Sys_NumDic rejects null but has no default value and no auto-increment. A new row
            ' must therefore have it set before it is added; otherwise NoNullAllowedException is
            ' thrown.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)


            ' The True flag makes these six columns the table's primary key. As a result none
            ' of them may be null, and two rows with the same six values are rejected on Add.
            ' Rows.Find in FindByKey depends on this key, and bridator argument order must match
            ' the column order here.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_020", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiavePadreMov, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        Private dcFLAG As DataColumn
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Private dcDatVar As DataColumn
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Private dcOraVar As DataColumn
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Private dcFlagEdit As DataColumn
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Private dcChiavePadreDic As DataColumn
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Private dcChiavePadreCustom As DataColumn
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Private dcChiavePadreMov As DataColumn
        Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
            Get
                Return Me.dcChiavePadreMov
            End Get
        End Property

        Private dcChiaveCustom As DataColumn
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Private dcCalcolo As DataColumn
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Private dcMese As DataColumn
        Public ReadOnly Property MeseColumn() As DataColumn
            Get
                Return Me.dcMese
            End Get
        End Property

        Private dcAnno As DataColumn
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property

        Private dcRitenute As DataColumn
        Public ReadOnly Property RitenuteColumn() As DataColumn
            Get
                Return Me.dcRitenute
            End Get
        End Property

        Private dcCreImp As DataColumn
        Public ReadOnly Property CreImpColumn() As DataColumn
            Get
                Return Me.dcCreImp
            End Get
        End Property

        Private dcImpVers As DataColumn
        Public ReadOnly Property ImpVersColumn() As DataColumn
            Get
                Return Me.dcImpVers
            End Get
        End Property

        Private dcInteressi As DataColumn
        Public ReadOnly Property InteressiColumn() As DataColumn
            Get
                Return Me.dcInteressi
            End Get
        End Property

        Private dcRavvedimento As DataColumn
        Public ReadOnly Property RavvedimentoColumn() As DataColumn
            Get
                Return Me.dcRavvedimento
            End Get
        End Property

        Private dcNote As DataColumn
        Public ReadOnly Property NoteColumn() As DataColumn
            Get
                Return Me.dcNote
            End Get
        End Property

        Private dcCodTrib As DataColumn
        Public ReadOnly Property CodTribColumn() As DataColumn
            Get
                Return Me.dcCodTrib
            End Get
        End Property

        Private dcDataVers As DataColumn
        Public ReadOnly Property DataVersColumn() As DataColumn
            Get
                Return Me.dcDataVers
            End Get
        End Property

        Private dcArticolo As DataColumn
        Public ReadOnly Property ArticoloColumn() As DataColumn
            Get
                Return Me.dcArticolo
            End Get
        End Property

        Private dcSys_NumArc As DataColumn
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Private dcSys_Identity As DataColumn
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Private dcSys_NumDic As DataColumn
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted, because they stay in the
        ''' collection until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' Every row is created through NewRowFromBuilder, so the cast succeeds. An index outside 0
        ''' to Count - 1 makes Rows throw IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_020Row
            Get
                Return CType(Me.Rows(index), _760_020Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema into a new instance of this class without rows;
        ''' InitVars then rebinds the dc fields to that instance's columns, so its Column properties
        ''' and its rows use its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim tmpClone As _760_020DataTable = CType(MyBase.Clone, _760_020DataTable)
            tmpClone.InitVars()
            Return tmpClone
        End Function

        ''' <summary>
        ''' The new row is detached and stays out of Rows until Add_760_020Row, but Sys_Identity
        ''' already holds the next auto-increment value.
        ''' </summary>
        Public Function New_760_020Row() As _760_020Row
            Return CType(Me.NewRow, _760_020Row)
        End Function


        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely, which amounts to Delete
        ''' followed by AcceptChanges, so no Deleted row remains to be reported as a change. Calling
        ''' Delete on the row instead keeps it in Rows, marked Deleted.
        ''' </summary>
        Public Sub Remove_760_020Row(ByVal row As _760_020Row)
            Me.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' Besides the key check, Add throws NoNullAllowedException while Sys_NumDic is null, and
        ''' ArgumentException if the row already belongs to a table.
        ''' </summary>
        Public Sub Add_760_020Row(ByVal row As _760_020Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRowCollection, so items come out typed as Object, and each
        ''' can be cast to _760_020Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every path that creates rows in this table goes through here, including NewRow, Merge
        ''' and loading serialized data, so each row is a _760_020Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As System.Data.DataRow
            Return New _760_020Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds row arrays, for example for
        ''' Select, so those arrays hold _760_020Row items.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_020Row)
        End Function

        ''' <summary>
        ''' Returns Nothing when no row matches. Example: FindByKey("0001", "001", "0001", "001",
        ''' "001", 3) returns the single row whose six key columns hold exactly those values. String
        ''' comparison follows the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_020Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_020Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property reads and writes bridator column through the DataRowBase helpers,
    ''' using the column name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_020Row
        Inherits DataRowBase

        Private dt760_020 As _760_020DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table so the properties can reach bridator column objects. Rows are
            ' only created through the table's NewRowFromBuilder.
            Me.dt760_020 = CType(Me.Table, _760_020DataTable)
        End Sub


        ''' <summary>
        ''' Each getter reads the raw value through the row indexer, which may be DBNull, and passes
        ''' it with the column name to a typed DataRowBase helper. Each setter passes the current
        ''' value, the new value and the name to SetField. On a row marked Deleted, the indexer
        ''' throws DeletedRowInaccessibleException. The same pattern repeats for every property
        ''' below.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.FLAGColumn), Me.dt760_020.FLAGColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.FLAGColumn), Value, Me.dt760_020.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.DatVarColumn), Me.dt760_020.DatVarColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.DatVarColumn), Value, Me.dt760_020.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.OraVarColumn), Me.dt760_020.OraVarColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.OraVarColumn), Value, Me.dt760_020.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.FlagEditColumn), Me.dt760_020.FlagEditColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.FlagEditColumn), Value, Me.dt760_020.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is one of the six key columns. Changing it on a row already in the table is checked
        ''' against the key while constraints are enforced, and the new value must also fit
        ''' MaxLength 4.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.ChiavePadreDicColumn), Me.dt760_020.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.ChiavePadreDicColumn), Value, Me.dt760_020.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.ChiavePadreCustomColumn), Me.dt760_020.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.ChiavePadreCustomColumn), Value, Me.dt760_020.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.ChiavePadreMovColumn), Me.dt760_020.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.ChiavePadreMovColumn), Value, Me.dt760_020.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.ChiaveCustomColumn), Me.dt760_020.ChiaveCustomColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.ChiaveCustomColumn), Value, Me.dt760_020.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_020.CalcoloColumn), Me.dt760_020.CalcoloColumn.ColumnName)
            End Get
            Set(Value As Short)
                Me.SetField(Me(Me.dt760_020.CalcoloColumn), Value, Me.dt760_020.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property Mese() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.MeseColumn), Me.dt760_020.MeseColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.MeseColumn), Value, Me.dt760_020.MeseColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.AnnoColumn), Me.dt760_020.AnnoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.AnnoColumn), Value, Me.dt760_020.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form passes False to GetFieldDec, so Ritenute gives the same result as
        ''' Ritenute(False).
        ''' </summary>
        Public Property Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.RitenuteColumn), Me.dt760_020.RitenuteColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me(Me.dt760_020.RitenuteColumn), Value, Me.dt760_020.RitenuteColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards the caller's flag to GetFieldDec. CreImp, ImpVers and
        ''' Interessi each have the same pair of forms.
        ''' </summary>
        Public ReadOnly Property Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.RitenuteColumn), Me.dt760_020.RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.CreImpColumn), Me.dt760_020.CreImpColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me(Me.dt760_020.CreImpColumn), Value, Me.dt760_020.CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.CreImpColumn), Me.dt760_020.CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.ImpVersColumn), Me.dt760_020.ImpVersColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me(Me.dt760_020.ImpVersColumn), Value, Me.dt760_020.ImpVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.ImpVersColumn), Me.dt760_020.ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.InteressiColumn), Me.dt760_020.InteressiColumn.ColumnName, False)
            End Get
            Set(Value As Decimal)
                Me.SetField(Me(Me.dt760_020.InteressiColumn), Value, Me.dt760_020.InteressiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_020.InteressiColumn), Me.dt760_020.InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.RavvedimentoColumn), Me.dt760_020.RavvedimentoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.RavvedimentoColumn), Value, Me.dt760_020.RavvedimentoColumn.ColumnName)
            End Set
        End Property

        Public Property Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.NoteColumn), Me.dt760_020.NoteColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.NoteColumn), Value, Me.dt760_020.NoteColumn.ColumnName)
            End Set
        End Property

        Public Property CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.CodTribColumn), Me.dt760_020.CodTribColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.CodTribColumn), Value, Me.dt760_020.CodTribColumn.ColumnName)
            End Set
        End Property

        Public Property DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.DataVersColumn), Me.dt760_020.DataVersColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.DataVersColumn), Value, Me.dt760_020.DataVersColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.ArticoloColumn), Me.dt760_020.ArticoloColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.ArticoloColumn), Value, Me.dt760_020.ArticoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A key column with MaxLength 3; a change on a row already in the table is checked against
        ''' the key just as for the other key columns.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_020.Sys_NumArcColumn), Me.dt760_020.Sys_NumArcColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(Me.dt760_020.Sys_NumArcColumn), Value, Me.dt760_020.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' An explicit value may be set even though the column auto-increments. Because the value
        ''' is part of the six-column key, it must stay unique together with the other five key
        ''' values.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_020.Sys_IdentityColumn), Me.dt760_020.Sys_IdentityColumn.ColumnName)
            End Get
            Set(Value As Integer)
                Me.SetField(Me(Me.dt760_020.Sys_IdentityColumn), Value, Me.dt760_020.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Not part of the key, yet the column rejects null, so a new row needs this value before
        ''' Add_760_020Row will accept it.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_020.Sys_NumDicColumn), Me.dt760_020.Sys_NumDicColumn.ColumnName)
            End Get
            Set(Value As Integer)
                Me.SetField(Me(Me.dt760_020.Sys_NumDicColumn), Value, Me.dt760_020.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
