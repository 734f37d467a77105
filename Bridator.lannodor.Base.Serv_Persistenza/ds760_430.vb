' Defines a typed DataSet that holds a single table named 760_430, along with its typed table and
' row classes. The outer class builds that table in one of two ways: from scratch through
' InitClass, or, on deserialization, by replaying an XML schema stored in the serialization info
' and merging it into an empty typed table. The DataSet, the table and each row keep DataColumn or
' table references in fields. InitVars must therefore run after any path that creates the table
' without InitClass, including cloning. Callers receive rows as _760_430Row objects because the
' table overrides row creation, and lookups by the five-column primary key go through FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_430
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the one typed table. The _760_430 property returns it, and InitClass,
    ''' InitVars and Clone keep it pointing at the table that is actually in Tables.
    ''' </summary>
    Private dt760_430 As _760_430DataTable

    ''' <summary>
    ''' Normal construction path. The full schema is built in code, so no InitVars call is needed
    ''' here.
    ''' </summary>
    Sub New()
        InitClass()
    End Sub

    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        ' The schema travels as a string under the XmlSchema key. When it is absent, the object
        ' falls back to the in-code schema in the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' Parsing into a throwaway DataSet first lets the name, the constraint setting and the
            ' table definition be read before anything is added to this instance.
            ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
            If Not (ds.Tables("760_430") Is Nothing) Then
                ' The typed table is added empty, taking only its name from the parsed table. The
                ' Merge below then adds its columns and constraints, because
                ' MissingSchemaAction.Add creates whatever the target lacks.
                Tables.Add(New _760_430DataTable(ds.Tables("760_430")))
            End If
            ' Copying these from the parsed schema keeps the deserialized instance's name and
            ' constraint setting as they were when serialized.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints
            ' Since ds holds only a schema and no rows, this merge brings in structure, not data.
            Merge(ds, False, Data.MissingSchemaAction.Add)
            ' Must follow the merge: before it, the table has no columns for InitVars to cache.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both branches, so the row data carried in the serialization info is loaded into
        ' whichever schema was set up above.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Points the cached table field at the table named 760_430 in Tables and has that table cache
    ''' its columns. If no such table exists, the field becomes Nothing and the inner call is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        dt760_430 = CType(Tables("760_430"), _760_430DataTable)
        If (dt760_430 Is Nothing) = False Then
            dt760_430.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is True, so the primary key built by the table's InitClass is checked as
    ''' rows are added.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_430"
        EnforceConstraints = True

        dt760_430 = New _760_430DataTable
        Tables.Add(dt760_430)
    End Sub

    ''' <summary>
    ''' Returning False for both Tables and Relations keeps the DataSet base from persisting these
    ''' collections as property values. The constructors rebuild the table instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables for a table whose runtime type is exactly objtype, so a subclass of objtype
    ''' does not match. Returns Nothing when no table matches, for example when given the row type
    ''' instead of the table type.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each table As Data.DataTable In Tables
            If table.GetType Is objtype Then
                Return CType(table, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_430() As _760_430DataTable
        Get
            Return dt760_430
        End Get
    End Property

    ''' <summary>
    ''' InitVars is called on the clone so that its typed field and column fields refer to the
    ''' clone's own table and columns rather than to this instance's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dsClone As ds760_430 = CType(MyBase.Clone, ds760_430)
        dsClone.InitVars()
        Return dsClone
    End Function


    <System.Diagnostics.DebuggerStepThrough()> _
 Public Class _760_430DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields are assigned either by InitClass, which creates the columns, or by
        ''' InitVars, which looks them up by name in a table whose columns came from a schema.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCodice As DataColumn
        Private dcImporto As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Private dcAnno As DataColumn
        Private dcNumero As DataColumn
        Private dcArticolo As DataColumn

        ''' <summary>
        ''' Full construction path. InitClass creates every column and the key; the assignments
        ''' after it set DataTableBase properties, using the same values as the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_430")
            InitClass()

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' The table passed in is used only for bridator name. Bridator columns and rows are not copied here.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Unlike the other constructor, this one does not call InitClass. The column fields
            ' stay Nothing until the owning DataSet merges a schema in and calls InitVars.
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looking up a name the table lacks returns Nothing. A schema missing a column therefore
        ''' leaves that field Nothing, and the row accessors that use it cannot reach the column.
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
            dcCodice = Columns("Codice")
            dcImporto = Columns("Importo")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
            dcAnno = Columns("Anno")
            dcNumero = Columns("Numero")
            dcArticolo = Columns("Articolo")
        End Sub

        Private Sub InitClass()
            ' Setting a string longer than a column's MaxLength throws. For example, a
            ' two-character FLAG is rejected because bridator limit is 1.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK extended property is custom metadata that ADO.NET itself does not act on. The
            ' key it enforces is the constraint added at the end of this method.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveMov)
            dcCodice = New DataColumn("Codice", GetType(System.String), Nothing, MappingType.Element)
            dcCodice.MaxLength = 2
            Columns.Add(dcCodice)
            ' Importo is a 64-bit integer with no length limit, since MaxLength applies only to
            ' string columns.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcImporto)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' With seed 1 and step 1, new rows are numbered 1, 2, 3 and so on within this table
            ' instance.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            ' Sys_NumDic has no default value and no autoincrement. A row whose Sys_NumDic is
            ' still null is rejected when added to the table.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, MappingType.Element)
            dcAnno.MaxLength = 4
            Columns.Add(dcAnno)
            dcNumero = New DataColumn("Numero", GetType(System.String), Nothing, MappingType.Element)
            dcNumero.MaxLength = 5
            Columns.Add(dcNumero)
            dcArticolo = New DataColumn("Articolo", GetType(System.String), Nothing, MappingType.Element)
            dcArticolo.MaxLength = 5
            Columns.Add(dcArticolo)
            ' Passing True makes this five-column constraint the table's primary key, which also
            ' forbids nulls in those columns and is what Rows.Find in FindByKey relies on. Two
            ' rows equal in all five columns cannot coexist, but differing in just one, such as
            ' Sys_NumArc, is enough.
            Constraints.Add(New UniqueConstraint("Uqc760_430", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column properties expose the cached fields so rows and callers avoid lookups by
        ''' name. After the name-only constructor they return Nothing until InitVars runs.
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

        Public ReadOnly Property CodiceColumn() As DataColumn
            Get
                Return dcCodice
            End Get
        End Property

        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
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

        ''' <summary>
        ''' Counts every row in the collection, including rows marked deleted whose deletion has not
        ''' yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds for rows created by this table because NewRowFromBuilder always makes a
        ''' _760_430Row. An index outside 0 to Count minus 1 throws from the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_430Row
            Get
                Return CType(Rows(index), _760_430Row)
            End Get
        End Property

        ''' <summary>
        ''' InitVars on the clone points its column fields at the clone's own columns, which the
        ''' clone's rows then use in their accessors.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dtClone As _760_430DataTable = CType(MyBase.Clone, _760_430DataTable)
            dtClone.InitVars()
            Return dtClone
        End Function

        ''' <summary>
        ''' The returned row is detached. It follows this table's schema but is not counted or found
        ''' until it is passed to Add_760_430Row.
        ''' </summary>
        Public Function New_760_430Row() As _760_430Row
            Return CType(NewRow(), _760_430Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out entirely rather than marking it deleted, so the removal
        ''' does not appear as a pending change.
        ''' </summary>
        Public Sub Remove_760_430Row(ByVal row As _760_430Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints. A duplicate five-column key or a null Sys_NumDic throws,
        ''' and the row is not added.
        ''' </summary>
        Public Sub Add_760_430Row(ByVal row As _760_430Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects, so a For Each over this table yields items
        ''' typed as Object that callers cast to _760_430Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row this table creates, through NewRow or while loading data, is built here. This
        ''' is what makes the casts elsewhere in this class hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_430Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row type to the DataTable base so that it agrees with the rows built by
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_430Row)
        End Function

        ''' <summary>
        ''' Values must be given in the constraint's column order. For example, FindByKey("A", "B",
        ''' "C", "D", "E") builds the array {A, B, C, D, E}, which Rows.Find compares with
        ''' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc in turn; when
        ''' nothing matches, the result is Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ChiaveCustom As String, ChiaveMov As String, ByVal Sys_NumArc As String) As _760_430Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_430Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary> 
    <System.Diagnostics.DebuggerStepThrough()> _
 Public Class _760_430Row
        Inherits DataRowBase

        ''' <summary>
        ''' Set once in the constructor from the row's own table, and read by every accessor below.
        ''' </summary>
        Private dt760_430 As _760_430DataTable

        ''' <summary>
        ''' Caches the owning typed table so every accessor can reach bridator column objects without a
        ''' lookup by name.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_430 = CType(Table, _760_430DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor indexes the row with the cached column object and passes that value and
        ''' the column name to the DataRowBase helpers. Reading Me(column) returns the current value
        ''' and throws for a row that has been deleted.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_430.FLAGColumn), dt760_430.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.FLAGColumn), value, dt760_430.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_430.DatVarColumn), dt760_430.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.DatVarColumn), value, dt760_430.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_430.OraVarColumn), dt760_430.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.OraVarColumn), value, dt760_430.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_430.FlagEditColumn), dt760_430.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.FlagEditColumn), value, dt760_430.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_430.ChiavePadreDicColumn), dt760_430.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.ChiavePadreDicColumn), value, dt760_430.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_430.ChiavePadreCustomColumn), dt760_430.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.ChiavePadreCustomColumn), value, dt760_430.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_430.ChiaveCustomColumn), dt760_430.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.ChiaveCustomColumn), value, dt760_430.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_430.ChiaveMovColumn), dt760_430.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.ChiaveMovColumn), value, dt760_430.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Codice() As String
            Get
                Return GetFieldString(Me(dt760_430.CodiceColumn), dt760_430.CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.CodiceColumn), value, dt760_430.CodiceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain Importo getter passes False as the last argument of GetFieldlong. The
        ''' read-only overload below lets the caller supply that flag.
        ''' </summary>
        Public Property Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_430.ImportoColumn), dt760_430.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_430.ImportoColumn), value, dt760_430.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only: values are written only through the plain Importo property.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_430.ImportoColumn), dt760_430.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_430.Sys_NumArcColumn), dt760_430.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.Sys_NumArcColumn), value, dt760_430.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column's autoincrement supplies this value when the row is created. Assigning it
        ''' replaces the generated number, and the key constraint does not cover it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_430.Sys_IdentityColumn), dt760_430.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_430.Sys_IdentityColumn), value, dt760_430.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added to the table, because the column forbids nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_430.Sys_NumDicColumn), dt760_430.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_430.Sys_NumDicColumn), value, dt760_430.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_430.AnnoColumn), dt760_430.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.AnnoColumn), value, dt760_430.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property Numero() As String
            Get
                Return GetFieldString(Me(dt760_430.NumeroColumn), dt760_430.NumeroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.NumeroColumn), value, dt760_430.NumeroColumn.ColumnName)
            End Set
        End Property

        Public Property Articolo() As String
            Get
                Return GetFieldString(Me(dt760_430.ArticoloColumn), dt760_430.ArticoloColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_430.ArticoloColumn), value, dt760_430.ArticoloColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
