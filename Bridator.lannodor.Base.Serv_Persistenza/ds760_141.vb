' Defines a typed DataSet with one table, "760_141", whose rows expose each column as a typed
' property. The outer dataset builds the table in one of two ways: directly through InitClass, or,
' when deserialized, from an XML schema string followed by Merge. Either way it caches the table
' in dt760_141, and InitVars must run whenever the Tables collection is rebuilt so that this cache
' points at the live table. The table in turn caches its fifteen DataColumn objects, either
' created in its InitClass or found again by name in its InitVars. Each row reads and writes
' through those cached columns using helpers inherited from DataRowBase. A five-column unique
' constraint marked as primary key is what lets FindByKey look rows up.
Imports System.Data.SqlTypes
Imports System.Runtime.Serialization
Imports System.Xml

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable works together with the protected (info, context) constructor below, which rebuilds
''' the structure when an instance is deserialized.
''' </summary>
<DebuggerStepThrough(), _
Serializable()> _
Public Class ds760_141
    Inherits DataSetBase

    'dichiarazione delle tabelle presenti in struttura
    Private dt760_141 As _760_141DataTable

    ''' <summary>
    ''' Parameterless construction always builds the full structure through InitClass, so _760_141
    ''' is not Nothing right after New.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: when the payload carries an "XmlSchema" string, the structure
    ''' is rebuilt from that schema; otherwise InitClass builds the default one.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' Only a schema is read here, so the temporary ds holds tables and columns but no
            ' rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If (Not (ds.Tables("760_141") Is Nothing)) Then
                ' The typed table is built from the schema table's name only; the New(DataTable)
                ' constructor copies no columns, so at this point the table has none.
                Tables.Add(New _760_141DataTable(ds.Tables("760_141")))
            End If
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the schema table's columns into the typed
            ' table added above, because the table names match; without it the typed table would
            ' stay without columns.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Rebinding must come after Merge: if it ran earlier, the table's InitVars would find
            ' no columns and would leave every column field Nothing.
            InitVars()
        Else

            ' No schema entry: fall back to the same structure the public constructor builds.
            InitClass()
        End If
        ' Runs in both branches, and only once the tables are already in place.
        MyBase.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Rebinds the cached table and bridator columns by name. If there is no "760_141" table, the field
    ''' becomes Nothing and the property _760_141 returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_141 = CType(Tables("760_141"), _760_141DataTable)
        If Not (dt760_141 Is Nothing) Then
            ' The table's own InitVars finds its columns again by name, so its column fields
            ' follow whatever columns the table now has.
            dt760_141.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        DataSetName = "ds760_141"
        ' With EnforceConstraints True, the unique constraint created in the table's InitClass is
        ' checked whenever rows are added or key values change.
        EnforceConstraints = True
        'tabella 760_141
        dt760_141 = New _760_141DataTable()
        ' Creating the table, caching it and adding it in one place keeps the field and
        ' Tables("760_141") referring to the same object.
        Tables.Add(dt760_141)

    End Sub

    ''' <summary>
    ''' Returning False here and in ShouldSerializeRelations reports that the Tables and Relations
    ''' properties need not be persisted, since the structure is rebuilt by InitClass or from the
    ''' schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear scan comparing exact runtime types, so a subclass of objtype does not match; it
    ''' returns the first matching table, or Nothing when none matches. The matched table must
    ''' derive from DataTableBase for the cast to succeed. For example, GetType(_760_141DataTable)
    ''' returns the "760_141" table.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim myTable As DataTable
        For Each myTable In Tables()
            If Object.Equals(myTable.GetType, objtype) Then
                Return CType(myTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than doing a lookup, so the value is only current after
    ''' InitClass or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _760_141() As _760_141DataTable
        Get
            Return Me.dt760_141
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' The clone needs bridator own binding. Without InitVars, bridator dt760_141 field would not point
        ' to the clone's table.
        Dim _ds760_141 As ds760_141 = CType(MyBase.Clone(), ds760_141)
        _ds760_141.InitVars()
        Return _ds760_141
    End Function

    ''' <summary>
    ''' Typed table that keeps one DataColumn field per column, so that row properties and the
    ''' Column accessors avoid name lookups on every access. Those fields are set by InitClass for a
    ''' fresh table, or by InitVars for a rebuilt or cloned table.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_141DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The fifteen fields match the column names one to one, and row properties read them
        ''' through the Column properties below, so a field left Nothing breaks the matching row
        ''' property.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodCre As DataColumn
        Private dcAnno As DataColumn
        Private dcImporto As DataColumn
        Private dcCredInt As DataColumn
        Private dcCredCap As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Only this constructor builds columns. The name "760_141" passed to the base must match
        ''' the name the dataset's InitVars looks up. Both constructors assign the same five base
        ''' properties, so tables built either way carry identical settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_141")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the given table's name; its columns are not copied, so callers must add
        ''' columns afterwards (the dataset does so with Merge) and then call InitVars.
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
        ''' A by-name lookup for a column the table lacks returns Nothing, leaving that field
        ''' Nothing instead of failing here; a later row access through that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Columns("FLAG")
            Me.dcDatVar = Columns("DatVar")
            Me.dcOraVar = Columns("OraVar")
            Me.dcFlagEdit = Columns("FlagEdit")
            Me.dcChiavePadreDic = Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Columns("ChiaveCustom")
            Me.dcCodCre = Columns("CodCre")
            Me.dcAnno = Columns("Anno")
            Me.dcImporto = Columns("Importo")
            Me.dcCredInt = Columns("CredInt")
            Me.dcCredCap = Columns("CredCap")
            Me.dcSys_NumArc = Columns("Sys_NumArc")
            Me.dcSys_Identity = Columns("Sys_Identity")
            Me.dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' DataColumn enforces MaxLength on each string column. Assigning a longer string, for
            ' example two characters to FLAG with its limit of 1, raises an ArgumentException.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            Me.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            ' The "PK" extended property is set only on the three Chiave columns; it is metadata
            ' for code that reads ExtendedProperties and does not itself restrict values.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcCodCre = New DataColumn("CodCre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodCre.MaxLength = 2
            Me.Columns.Add(Me.dcCodCre)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            Me.Columns.Add(Me.dcAnno)
            ' Importo, CredInt and CredCap are Int64 with no length limit, and they accept DBNull
            ' because AllowDBNull is left at its default.
            Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcImporto)
            Me.dcCredInt = New DataColumn("CredInt", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredInt)
            Me.dcCredCap = New DataColumn("CredCap", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCredCap)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity is generated locally, with seed 1 and step 1: successive new rows get
            ' 1, 2, 3 and so on. This keeps the five-column key distinct even when the other four
            ' key values repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic has no default and rejects DBNull, so each row needs a value before it is
            ' added to Rows; otherwise the add fails with NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            ' The unique constraint created next passes isPrimaryKey True, which makes its five
            ' columns the table's PrimaryKey. FindByKey depends on that key, and a row that
            ' repeats an existing five-value combination is rejected.
            Me.Columns.Add(Me.dcSys_NumDic)

            ' create constraint
            Me.Constraints.Add(New UniqueConstraint("Uqc760_141", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The Column accessors return the cached fields that the row properties use, so they
        ''' reflect whichever of InitClass or InitVars ran last.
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
        Public ReadOnly Property CodCreColumn() As DataColumn
            Get
                Return Me.dcCodCre
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return Me.dcImporto
            End Get
        End Property
        Public ReadOnly Property CredIntColumn() As DataColumn
            Get
                Return Me.dcCredInt
            End Get
        End Property
        Public ReadOnly Property CredCapColumn() As DataColumn
            Get
                Return Me.dcCredCap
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
        ''' Rows.Count includes rows whose state is Deleted, so Count includes them too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Default indexer, so table(i) yields a typed row; the cast succeeds because
        ''' NewRowFromBuilder creates rows as _760_141Row. An index outside 0 to Count - 1 makes
        ''' Rows throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_141Row
            Get
                Return CType(Rows(index), _760_141Row)
            End Get
        End Property


        ''' <summary>
        ''' The clone copies structure only; InitVars rebinds the column fields so they refer to the
        ''' clone's own columns rather than this table's.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim _760_141 As _760_141DataTable = CType(MyBase.Clone(), _760_141DataTable)
            _760_141.InitVars()
            Return _760_141
        End Function

        ''' <summary>
        ''' The returned row is detached: it follows the table's schema but is not in Rows until
        ''' Add_760_141Row is called.
        ''' </summary>
        Public Function New_760_141Row() As _760_141Row
            Return CType(Me.NewRow(), _760_141Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
        ''' deletion stays in the table's change tracking.
        ''' </summary>
        Public Sub Remove_760_141Row(ByVal row As _760_141Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks Sys_NumDic's non-null rule and, when enforced, the unique key; a violating
        ''' row raises an exception and is not added.
        ''' </summary>
        Public Sub Add_760_141Row(ByVal row As _760_141Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so a For Each over the table yields each row as Object, and callers
        ''' cast it to _760_141Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Called when NewRow builds a row; creating each row as _760_141Row is what lets the casts
        ''' in Item, New_760_141Row and FindByKey succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _760_141Row(builder)

        End Function

        ''' <summary>
        ''' Reports the typed row class so that DataTable builds arrays of that type, for example
        ''' from Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_760_141Row)

        End Function

        ''' <summary>
        ''' Values must follow the key's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. For example, FindByKey("0001", "A01", "B02",
        ''' "001", 7) returns the row holding exactly those five values, or Nothing when no row
        ''' does. Rows.Find needs the primary key set in InitClass.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_141Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_141Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reads or writes one column through the owning table's cached
    ''' DataColumn and passes that column's name to the DataRowBase helpers.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_141Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once from the owning table when the row is built; every property depends on that
        ''' table's column fields being bound.
        ''' </summary>
        Private dt760_141 As _760_141DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_141 = CType(Table, _760_141DataTable)
        End Sub


        ''' <summary>
        ''' Getters call GetFieldString and setters call SetField, passing the column name last; any
        ''' DBNull handling or conversion is left to those base helpers.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.FLAGColumn), dt760_141.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.FLAGColumn), value, dt760_141.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.DatVarColumn), dt760_141.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.DatVarColumn), value, dt760_141.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.OraVarColumn), dt760_141.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.OraVarColumn), value, dt760_141.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.FlagEditColumn), dt760_141.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.FlagEditColumn), value, dt760_141.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.ChiavePadreDicColumn), dt760_141.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.ChiavePadreDicColumn), value, dt760_141.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.ChiavePadreCustomColumn), dt760_141.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.ChiavePadreCustomColumn), value, dt760_141.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.ChiaveCustomColumn), dt760_141.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.ChiaveCustomColumn), value, dt760_141.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property CodCre() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.CodCreColumn), dt760_141.CodCreColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.CodCreColumn), value, dt760_141.CodCreColumn.ColumnName)
            End Set
        End Property
        Public Property Anno() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.AnnoColumn), dt760_141.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.AnnoColumn), value, dt760_141.AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Importo has two forms: the read-write property always passes False to GetFieldlong,
        ''' while the read-only overload below lets the caller pass bolNegative. CredInt and CredCap
        ''' repeat the same pair.
        ''' </summary>
        Public Property Importo() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_141.ImportoColumn), dt760_141.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(dt760_141.ImportoColumn), value, dt760_141.ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_141.ImportoColumn), dt760_141.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CredInt() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_141.CredIntColumn), dt760_141.CredIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(dt760_141.CredIntColumn), value, dt760_141.CredIntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredInt(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_141.CredIntColumn), dt760_141.CredIntColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property CredCap() As System.Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_141.CredCapColumn), dt760_141.CredCapColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                MyBase.SetField(Me(dt760_141.CredCapColumn), value, dt760_141.CredCapColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredCap(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_141.CredCapColumn), dt760_141.CredCapColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(Me(dt760_141.Sys_NumArcColumn), dt760_141.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Me(dt760_141.Sys_NumArcColumn), value, dt760_141.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment. Assigning it by hand changes a key
        ''' column, so the new value must not repeat another row's five-column key.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_141.Sys_IdentityColumn), dt760_141.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                MyBase.SetField(Me(dt760_141.Sys_IdentityColumn), value, dt760_141.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Sys_NumDic must be set on each new row before the row is added, because the column
        ''' rejects DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_141.Sys_NumDicColumn), dt760_141.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                MyBase.SetField(Me(dt760_141.Sys_NumDicColumn), value, dt760_141.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
