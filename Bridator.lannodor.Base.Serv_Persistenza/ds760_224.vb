' Holds a serializable typed DataSet with a single table, 760_224, and a typed row class that has
' one property per column. A new instance builds the table and its 31 columns in code through
' InitClass. An instance rebuilt by binary serialization instead reads an XML schema, wraps the
' table by name, merges the columns in, and then calls InitVars so the table's column fields point
' at the merged columns. Every row property reaches its column through those fields on the owning
' table, so they must be bound before any row is read or written. Both Clone overrides repeat the
' InitVars step for the same reason.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's code. Serializable works together
''' with the protected constructor below, which rebuilds the instance from SerializationInfo.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_224
    Inherits DataSetBase
    ''' <summary>
    ''' Builds an empty set with the table and its constraint defined in code. No rows exist until
    ''' callers add them through the table.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    'Costruttore protetto utilizzato dalla serializzazione binaria
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when no "XmlSchema" entry exists. The Else branch
        ' below therefore runs only when the entry is present but holds Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not strSchema Is Nothing Then
            ' The schema is read into a temporary DataSet so that its table and column definitions
            ' can be merged into this typed instance, rather than adopted directly.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' If the schema has no table named 760_224, nothing is added here, InitVars leaves the
            ' table field Nothing, and the _760_224 property then returns Nothing.
            If Not ds.Tables("760_224") Is Nothing Then
                ' The wrapping constructor copies only the table name, so at this point the typed
                ' table has no columns. Adding it before the Merge lets Merge match it by name.
                Me.Tables.Add(New _760_224DataTable(ds.Tables("760_224")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge is called with preserveChanges False and MissingSchemaAction.Add, so the
            ' columns that the empty typed table lacks are added from the schema table with the
            ' same name. This is where the columns are actually created.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow the Merge, because the columns that InitVars looks up by name exist only
            ' after it.
            InitVars()
        Else
            ' With no schema, the table is built from code exactly as in the public constructor.
            InitClass()
        End If
        ' Runs last, once the table and bridator column fields exist.
        Me.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Looks up the table by name rather than trusting the field. This makes it usable both after a
    ''' schema merge and on a clone, where the field would still point at another instance's table.
    ''' It cascades to the table's own InitVars only when the lookup succeeds.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_224 = CType(Me.Tables("760_224"), _760_224DataTable)
        If Not Me.dt760_224 Is Nothing Then dt760_224.InitVars()
    End Sub

    ''' <summary>
    ''' Sets up the set and creates the single typed table. EnforceConstraints True means the
    ''' table's unique constraint is checked on every row add and key change, not only when
    ''' constraints are later re-enabled.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_224"
        EnforceConstraints = True

        'Crea la tabella 760_224 e la appende alla collection principale
        Me.dt760_224 = New _760_224DataTable()
        ' The field and the Tables collection must hold the same object. InitVars restores that
        ' link whenever the collection is rebuilt elsewhere.
        Me.Tables.Add(Me.dt760_224)

    End Sub


    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property. The table is
    ''' instead recreated by InitClass or rebuilt from the schema in the serialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables. The set defines no relations, so there is nothing to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the Tables collection in order and returns the first table whose runtime type matches.
    ''' It returns Nothing when none matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTable As DataTable
        For Each objTable In Me.Tables
            ' Equals requires the exact type, so a base type such as DataTableBase does not match.
            ' For example, GetType(_760_224DataTable) finds the single table here, while
            ' GetType(DataTable) finds nothing.
            If objTable.GetType.Equals(objtype) Then
                ' The match is cast to DataTableBase, so a matching table that does not derive
                ' from it would throw InvalidCastException here.
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Set by InitClass or InitVars. It stays Nothing when a deserialized schema lacked the 760_224
    ''' table.
    ''' </summary>
    Private dt760_224 As _760_224DataTable


    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so it reflects the last InitClass or InitVars
    ''' call.
    ''' </summary>
    Public ReadOnly Property _760_224() As _760_224DataTable
        Get
            Return Me.dt760_224
        End Get
    End Property

    ''' <summary>
    ''' The clone has bridator own table and columns. InitVars re-points bridator typed fields at them instead
    ''' of at this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        ' DataSet.Clone copies structure and constraints but no rows, and it creates instances of
        ' the same typed classes, which makes the cast valid.
        Dim cln As ds760_224 = CType(MyBase.Clone(), ds760_224)
        ' Without this call, the clone's table field would stay unset and the typed row properties
        ' of rows added to the clone would fail.
        cln.InitVars()
        Return cln

    End Function


    ''' <summary>
    ''' Typed table for 760_224. Implementing IEnumerable lets callers run For Each directly on the
    ''' table and get its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_224DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Friend, so tables are created only inside this assembly, normally through the owning
        ''' DataSet's InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_224")
            ' Columns and the primary key are built before the base properties are set. The
            ' wrapping constructor below skips this step and relies on Merge instead.
            InitClass()
            ' The same five settings are assigned in both constructors, so a table gets identical
            ' values whether it is built in code or from a schema. A change must be made in both
            ' places.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Wraps a table read from a schema and copies only bridator name. Columns are added later by
        ''' Merge and bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Takes only the name from the given table. Its columns and constraints are not copied
            ' here.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' Binds each column field by name. A column missing from the schema leaves bridator field
        ''' Nothing, and bridator row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcCalcolo = Me.Columns("Calcolo")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcCodEst = Me.Columns("CodEst")
            Me.dcAnno = Me.Columns("Anno")
            Me.dcReddEst = Me.Columns("ReddEst")
            Me.dcImpEst = Me.Columns("ImpEst")
            Me.dcReddCompl = Me.Columns("ReddCompl")
            Me.dcImpLorda = Me.Columns("ImpLorda")
            Me.dcImpNetta = Me.Columns("ImpNetta")
            Me.dcCredPrec = Me.Columns("CredPrec")
            Me.dcDiCuiEst = Me.Columns("DiCuiEst")
            Me.dcQuoImpLorda = Me.Columns("QuoImpLorda")
            Me.dcCreImpGiaUti = Me.Columns("CreImpGiaUti")
            Me.dcDifferenza = Me.Columns("Differenza")
            Me.dcImpEsteraEntro = Me.Columns("ImpEsteraEntro")
            Me.dcImpEstArt165 = Me.Columns("ImpEstArt165")
            Me.dcImpEstMan = Me.Columns("ImpEstMan")
            Me.dcAliquota = Me.Columns("Aliquota")
            Me.dcImpEstIta = Me.Columns("ImpEstIta")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcCreInd = Me.Columns("CreInd")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Adds the columns in a fixed order, which sets their ordinal positions, and then declares
        ''' the five-column primary key. The key must come last because it refers to column fields
        ''' assigned above.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ADO.NET enforces MaxLength on assignment. For example, writing "AB" to FLAG, limited
            ' to 1 character, throws ArgumentException rather than truncating.
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds at most 6 characters and OraVar at most 4. Longer strings are rejected
            ' the same way as for FLAG.
            Me.dcDatVar.MaxLength = 6
            Me.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            Me.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only a marker stored on the column, and it is set on
            ' just the three Chiave columns. The table's actual primary key is declared separately
            ' at the end of InitClass and also includes Sys_NumArc and Sys_Identity.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            ' Calcolo is a 16-bit integer with no range set on the column. The allowed values 0
            ' and 1 are checked only in the typed row setter, so a write through the untyped
            ' indexer bypasses that check.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' CodFis accepts up to 11 characters, CodEst up to 3 and Anno up to 4.
            Me.dcCodFis.MaxLength = 11
            Me.Columns.Add(Me.dcCodFis)
            Me.dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodEst.MaxLength = 3
            Me.Columns.Add(Me.dcCodEst)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcAnno)
            ' The amount columns from here on are 64-bit integers, except for Aliquota, which is
            ' Decimal. Each of them has a bolNegative read overload on the row class.
            Me.dcReddEst = New DataColumn("ReddEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddEst)
            Me.dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEst)
            Me.dcReddCompl = New DataColumn("ReddCompl", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcReddCompl)
            Me.dcImpLorda = New DataColumn("ImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpLorda)
            Me.dcImpNetta = New DataColumn("ImpNetta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpNetta)
            Me.dcCredPrec = New DataColumn("CredPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredPrec)
            Me.dcDiCuiEst = New DataColumn("DiCuiEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDiCuiEst)
            Me.dcQuoImpLorda = New DataColumn("QuoImpLorda", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoImpLorda)
            Me.dcCreImpGiaUti = New DataColumn("CreImpGiaUti", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreImpGiaUti)
            Me.dcDifferenza = New DataColumn("Differenza", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcDifferenza)
            Me.dcImpEsteraEntro = New DataColumn("ImpEsteraEntro", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEsteraEntro)
            Me.dcImpEstArt165 = New DataColumn("ImpEstArt165", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEstArt165)
            Me.dcImpEstMan = New DataColumn("ImpEstMan", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEstMan)
            ' Aliquota is the only Decimal column, so it is read through GetFieldDec instead of
            ' GetFieldLong.
            Me.dcAliquota = New DataColumn("Aliquota", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcAliquota)
            Me.dcImpEstIta = New DataColumn("ImpEstIta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImpEstIta)
            ' Provenienza and CreInd are 16-bit codes. Their allowed sets, 0 to 3 and 0 to 2, are
            ' checked only in the row setters.
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            Me.dcCreInd = New DataColumn("CreInd", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCreInd)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment with seed 1 and step 1. In a table that starts empty, successive
            ' NewRow calls receive 1, 2, 3 and so on, even if some of those rows are never added.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Non-null, so every added row must carry an identity. The auto-increment assignment
            ' on NewRow normally satisfies this.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic is non-null and has neither a default nor an auto-increment. Adding a row
            ' without setting it throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this constraint the table's PrimaryKey. That forces all five
            ' columns to be non-null and lets Rows.Find search them. For example, adding a second
            ' row with the same ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc and
            ' Sys_Identity as an existing row throws ConstraintException while EnforceConstraints
            ' is True.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_224", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each column is held in a private field exposed by a read-only property. The fields are
        ''' assigned by InitClass or InitVars, and the typed row properties read them on every
        ''' access.
        ''' </summary>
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
        Private dcCodFis As DataColumn
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        Private dcCodEst As DataColumn
        Public ReadOnly Property CodEstColumn() As DataColumn
            Get
                Return Me.dcCodEst
            End Get
        End Property
        Private dcAnno As DataColumn
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Private dcReddEst As DataColumn
        Public ReadOnly Property ReddEstColumn() As DataColumn
            Get
                Return Me.dcReddEst
            End Get
        End Property
        Private dcImpEst As DataColumn
        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property
        Private dcReddCompl As DataColumn
        Public ReadOnly Property ReddComplColumn() As DataColumn
            Get
                Return Me.dcReddCompl
            End Get
        End Property
        Private dcImpLorda As DataColumn
        Public ReadOnly Property ImpLordaColumn() As DataColumn
            Get
                Return Me.dcImpLorda
            End Get
        End Property
        Private dcImpNetta As DataColumn
        Public ReadOnly Property ImpNettaColumn() As DataColumn
            Get
                Return Me.dcImpNetta
            End Get
        End Property
        Private dcCredPrec As DataColumn
        Public ReadOnly Property CredPrecColumn() As DataColumn
            Get
                Return Me.dcCredPrec
            End Get
        End Property
        Private dcDiCuiEst As DataColumn
        Public ReadOnly Property DiCuiEstColumn() As DataColumn
            Get
                Return Me.dcDiCuiEst
            End Get
        End Property
        Private dcQuoImpLorda As DataColumn
        Public ReadOnly Property QuoImpLordaColumn() As DataColumn
            Get
                Return Me.dcQuoImpLorda
            End Get
        End Property
        Private dcCreImpGiaUti As DataColumn
        Public ReadOnly Property CreImpGiaUtiColumn() As DataColumn
            Get
                Return Me.dcCreImpGiaUti
            End Get
        End Property
        Private dcDifferenza As DataColumn
        Public ReadOnly Property DifferenzaColumn() As DataColumn
            Get
                Return Me.dcDifferenza
            End Get
        End Property
        Private dcImpEsteraEntro As DataColumn
        Public ReadOnly Property ImpEsteraEntroColumn() As DataColumn
            Get
                Return Me.dcImpEsteraEntro
            End Get
        End Property
        Private dcImpEstArt165 As DataColumn
        Public ReadOnly Property ImpEstArt165Column() As DataColumn
            Get
                Return Me.dcImpEstArt165
            End Get
        End Property
        Private dcImpEstMan As DataColumn
        Public ReadOnly Property ImpEstManColumn() As DataColumn
            Get
                Return Me.dcImpEstMan
            End Get
        End Property
        Private dcAliquota As DataColumn
        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return Me.dcAliquota
            End Get
        End Property
        Private dcImpEstIta As DataColumn
        Public ReadOnly Property ImpEstItaColumn() As DataColumn
            Get
                Return Me.dcImpEstIta
            End Get
        End Property
        Private dcProvenienza As DataColumn
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
            End Get
        End Property
        Private dcCreInd As DataColumn
        Public ReadOnly Property CreIndColumn() As DataColumn
            Get
                Return Me.dcCreInd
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
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted. It can therefore exceed the number of readable rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the raw row collection, so a Deleted row can be returned. Reading bridator fields
        ''' then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_224Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), _760_224Row)
            End Get
        End Property

        ''' <summary>
        ''' Table-level clone, used when a single table is copied outside a DataSet clone.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            ' DataTable.Clone copies the columns and constraints, creating the same typed class,
            ' but no rows.
            Dim cln As _760_224DataTable = CType(MyBase.Clone(), _760_224DataTable)
            ' Re-points the clone's column fields at its own columns. Without this, they would
            ' stay Nothing and every typed row property on the clone would fail.
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' Creates a detached typed row with the auto-increment Sys_Identity already assigned. The
        ''' row is not in the table until Add_760_224Row is called, and Sys_NumDic plus the key
        ''' columns must be set before that call.
        ''' </summary>
        Public Function New_760_224Row() As _760_224Row

            ' NewRow builds the row through NewRowFromBuilder below, which is why the cast to the
            ' typed row is valid.
            Return CType(Me.NewRow(), _760_224Row)

        End Function

        ''' <summary>
        ''' DataRowCollection.Remove deletes the row and accepts that change at once. The row leaves
        ''' the table without staying behind as a Deleted row in the change set.
        ''' </summary>
        Public Sub Remove_760_224Row(ByVal row As _760_224Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Throws if the row belongs to another table, or if bridator key or non-null columns break the
        ''' constraints.
        ''' </summary>
        Public Sub Add_760_224Row(ByVal row As _760_224Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the raw Rows collection in order, so the loop also yields rows marked
        ''' Deleted. Each item is a _760_224Row typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row this table creates is the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_224Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which row type to use when it allocates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_224Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the order of the primary key columns declared at the end of
        ''' InitClass. It returns Nothing when no row has that key.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_224Row
            ' Rows.Find uses the primary key index. For example, FindByKey("A", "B", "C", "D", 1)
            ' looks for a row whose five key columns hold exactly those values.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_224Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Every property reads or writes through the column fields of bridator owning table.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_224Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached when the row is built. Every property goes through its column
        ''' fields instead of looking columns up by name.
        ''' </summary>
        Private dt760_224 As _760_224DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row's Table is fixed when DataRowBuilder creates it, so this cast to the typed
            ' table holds for the life of the row.
            Me.dt760_224 = CType(Me.Table, _760_224DataTable)
        End Sub

        ''' <summary>
        ''' Each getter passes the current cell value and the column name to a typed GetField helper
        ''' of DataRowBase. Each setter passes the current value, the new value and the name to
        ''' SetField of the matching type. No property checks anything else, apart from the three
        ''' code setters further down.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.FLAGColumn), Me.dt760_224.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.FLAGColumn), value, Me.dt760_224.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.DatVarColumn), Me.dt760_224.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.DatVarColumn), value, Me.dt760_224.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.OraVarColumn), Me.dt760_224.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.OraVarColumn), value, Me.dt760_224.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.FlagEditColumn), Me.dt760_224.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.FlagEditColumn), value, Me.dt760_224.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.ChiavePadreDicColumn), Me.dt760_224.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.ChiavePadreDicColumn), value, Me.dt760_224.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.ChiavePadreCustomColumn), Me.dt760_224.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.ChiavePadreCustomColumn), value, Me.dt760_224.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.ChiaveCustomColumn), Me.dt760_224.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.ChiaveCustomColumn), value, Me.dt760_224.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_224.CalcoloColumn), Me.dt760_224.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The new value's text must occur in the string "0|1". For example, 1 gives "1",
                ' which is found, so the value is stored. A value of 2 gives "2", which is not
                ' found, so the message is shown.
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_224", value.ToString()))
                    ' Leaves the stored value unchanged and raises no exception, so the caller is
                    ' not told that the write was skipped.
                    Return
                End If
                SetField(Of Int16)(Me(Me.dt760_224.CalcoloColumn), value, Me.dt760_224.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.CodFisColumn), Me.dt760_224.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.CodFisColumn), value, Me.dt760_224.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodEst() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.CodEstColumn), Me.dt760_224.CodEstColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.CodEstColumn), value, Me.dt760_224.CodEstColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.AnnoColumn), Me.dt760_224.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.AnnoColumn), value, Me.dt760_224.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property ReddEst() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ReddEstColumn), Me.dt760_224.ReddEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ReddEstColumn), value, Me.dt760_224.ReddEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that differs from the plain property only in passing bolNegative on
        ''' to GetFieldLong. Every Int64 column, and Aliquota through GetFieldDec, has the same
        ''' pair.
        ''' </summary>
        Public ReadOnly Property ReddEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ReddEstColumn), Me.dt760_224.ReddEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstColumn), Me.dt760_224.ImpEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpEstColumn), value, Me.dt760_224.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstColumn), Me.dt760_224.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ReddCompl() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ReddComplColumn), Me.dt760_224.ReddComplColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ReddComplColumn), value, Me.dt760_224.ReddComplColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ReddCompl(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ReddComplColumn), Me.dt760_224.ReddComplColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpLorda() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpLordaColumn), Me.dt760_224.ImpLordaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpLordaColumn), value, Me.dt760_224.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpLordaColumn), Me.dt760_224.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpNetta() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpNettaColumn), Me.dt760_224.ImpNettaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpNettaColumn), value, Me.dt760_224.ImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpNettaColumn), Me.dt760_224.ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredPrec() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.CredPrecColumn), Me.dt760_224.CredPrecColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.CredPrecColumn), value, Me.dt760_224.CredPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredPrec(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.CredPrecColumn), Me.dt760_224.CredPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DiCuiEst() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.DiCuiEstColumn), Me.dt760_224.DiCuiEstColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.DiCuiEstColumn), value, Me.dt760_224.DiCuiEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DiCuiEst(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.DiCuiEstColumn), Me.dt760_224.DiCuiEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoImpLorda() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.QuoImpLordaColumn), Me.dt760_224.QuoImpLordaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.QuoImpLordaColumn), value, Me.dt760_224.QuoImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property QuoImpLorda(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.QuoImpLordaColumn), Me.dt760_224.QuoImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreImpGiaUti() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.CreImpGiaUtiColumn), Me.dt760_224.CreImpGiaUtiColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.CreImpGiaUtiColumn), value, Me.dt760_224.CreImpGiaUtiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreImpGiaUti(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.CreImpGiaUtiColumn), Me.dt760_224.CreImpGiaUtiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Differenza() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.DifferenzaColumn), Me.dt760_224.DifferenzaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.DifferenzaColumn), value, Me.dt760_224.DifferenzaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Differenza(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.DifferenzaColumn), Me.dt760_224.DifferenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEsteraEntro() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEsteraEntroColumn), Me.dt760_224.ImpEsteraEntroColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpEsteraEntroColumn), value, Me.dt760_224.ImpEsteraEntroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEsteraEntro(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEsteraEntroColumn), Me.dt760_224.ImpEsteraEntroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstArt165() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstArt165Column), Me.dt760_224.ImpEstArt165Column.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpEstArt165Column), value, Me.dt760_224.ImpEstArt165Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstArt165(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstArt165Column), Me.dt760_224.ImpEstArt165Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstMan() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstManColumn), Me.dt760_224.ImpEstManColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpEstManColumn), value, Me.dt760_224.ImpEstManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstMan(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstManColumn), Me.dt760_224.ImpEstManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Decimal values are stored as given. Any rounding or scale is left to the column and to
        ''' SetField.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_224.AliquotaColumn), Me.dt760_224.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(Me.dt760_224.AliquotaColumn), value, Me.dt760_224.AliquotaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_224.AliquotaColumn), Me.dt760_224.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEstIta() As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstItaColumn), Me.dt760_224.ImpEstItaColumn.ColumnName)
            End Get
            Set(ByVal value As Int64)
                SetField(Of Int64)(Me(Me.dt760_224.ImpEstItaColumn), value, Me.dt760_224.ImpEstItaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpEstIta(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldLong(Me(Me.dt760_224.ImpEstItaColumn), Me.dt760_224.ImpEstItaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Provenienza() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_224.ProvenienzaColumn), Me.dt760_224.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Allowed values come from the string "0|1|2|3". For example, 3 is stored, while 4
                ' shows the message and keeps the previous value.
                If Not "0|1|2|3".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_224", value.ToString()))
                    Return
                End If
                SetField(Of Int16)(Me(Me.dt760_224.ProvenienzaColumn), value, Me.dt760_224.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property CreInd() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_224.CreIndColumn), Me.dt760_224.CreIndColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Allowed values come from "0|1|2". For example, 2 is stored, while 3 shows the
                ' message and returns without writing.
                If Not "0|1|2".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CreInd della tabella 760_224", value.ToString()))
                    Return
                End If
                SetField(Of Int16)(Me(Me.dt760_224.CreIndColumn), value, Me.dt760_224.CreIndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the primary key and limited to 3 characters. Changing it on an
        ''' added row is checked against the unique constraint at once.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_224.Sys_NumArcColumn), Me.dt760_224.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(Me.dt760_224.Sys_NumArcColumn), value, Me.dt760_224.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Writing Sys_Identity by hand replaces the auto-increment value. Because it is in the
        ''' primary key, a value already used by another row with the same other key parts throws
        ''' ConstraintException.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_224.Sys_IdentityColumn), Me.dt760_224.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Of Int32)(Me(Me.dt760_224.Sys_IdentityColumn), value, Me.dt760_224.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set on each new row before it is added, because the column is non-null and has
        ''' no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(Me.dt760_224.Sys_NumDicColumn), Me.dt760_224.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                SetField(Of Int32)(Me(Me.dt760_224.Sys_NumDicColumn), value, Me.dt760_224.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
