'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_147
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    ''' <summary>
    ''' Typed handle to the dataset's only table. InitClass sets it on the default constructor path.
    ''' InitVars sets it again after deserialization and Clone, because those paths create the table
    ''' without going through InitClass. It stays Nothing if a deserialized schema had no table
    ''' named "760_147".
    ''' </summary>
    Private dt760_147 As _760_147DataTable

    ''' <summary>
    ''' The parameterless base constructor runs first. InitClass then builds the whole schema from
    ''' scratch: the dataset name, constraint enforcement, and one typed table with its columns and
    ''' composite unique key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()
    End Sub

    ''' <summary>
    ''' No explicit MyBase.New call appears, so VB inserts the parameterless base constructor call.
    ''' If the stream carries an "XmlSchema" string, the schema is rebuilt from it. Otherwise the
    ''' default schema is built. Either way, GetSerializationData then loads the row data from the
    ''' same info.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' ReadXmlSchema loads structure only, so the temporary dataset has tables and columns
            ' but no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("760_147")) Is Nothing) Then
                ' The typed table made here has only a name, because the table constructor copies
                ' TableName and skips InitClass. Its columns and constraints arrive through the
                ' Merge below.
                Me.Tables.Add(New _760_147DataTable(ds.Tables("760_147")))
            End If
            Me.DataSetName = ds.DataSetName
            ' The enforcement flag comes from the serialized schema, so a sender that had turned
            ' enforcement off keeps it off here.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the merge matches tables by
            ' name. It adds every column and constraint of "760_147" that the empty typed table
            ' lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This must come after Merge. Before it, the typed table has no columns, and every
            ' column field would bind to Nothing.
            Me.InitVars()
        Else
            ' Without a schema string, the stream is treated like a fresh instance and the full
            ' default schema is built.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. CType yields Nothing when no such table exists, and the nested
    ''' InitVars is skipped. If a table of that name exists but is a plain DataTable, the cast
    ''' throws.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dt760_147 = CType(Me.Tables("760_147"), _760_147DataTable)
        If (Not (Me.dt760_147) Is Nothing) Then
            Me.dt760_147.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' With EnforceConstraints True, the unique key on the table is checked on every row add and
    ''' key change, not only when the data is saved.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_147"
        Me.EnforceConstraints = True
        Me.dt760_147 = New _760_147DataTable
        Me.Tables.Add(Me.dt760_147)
    End Sub

    ''' <summary>
    ''' Returning False tells the DataSet machinery not to serialize the Tables collection on its
    ''' own. The typed constructors recreate it instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are reported the same way. InitClass defines no relations, so none need to be
    ''' carried.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type is exactly
    ''' objtype. Subclasses and base types do not match. For example, GetType(_760_147DataTable)
    ''' finds the table, while GetType(DataTable) returns Nothing. DirectCast throws if the match
    ''' does not derive from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Framework.Base.Serv_DefBase.DataTableBase
        Dim tabella As DataTable
        For Each tabella In Tables
            If tabella.GetType Is objtype Then
                Return DirectCast(tabella, Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without a lookup. It is Nothing whenever InitVars found no table of
    ''' that name.
    ''' </summary>
    Public ReadOnly Property _760_147() As _760_147DataTable
        Get
            Return Me.dt760_147
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure but no rows. InitVars then points the clone's cached table
    ''' field at the clone's own table, so it does not refer to this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_147 = CType(MyBase.Clone, ds760_147)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with eighteen columns, a five-column primary key and a row factory that makes
    ''' every row a _760_147Row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_147DataTable
        Inherits Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' The column fields are set by InitClass on the parameterless path and by InitVars on
        ''' every other path. The Column properties and every row property read them directly, so
        ''' they are Nothing until one of those two has run.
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
        Private dcCodIdent As DataColumn
        Private dcInvDiretto As DataColumn
        Private dcTipoStartUp As DataColumn
        Private dcInvestimento As DataColumn
        Private dcDedDetra As DataColumn
        Private dcFlagDedDetra As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' InitClass runs first, so the columns exist before the base-class settings are assigned.
        ''' Both constructors assign the same fixed settings, so tables from either path carry
        ''' identical values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_147")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copies only the name, with no columns and no constraint. It is used by the dataset's
        ''' serialization constructor, where Merge supplies the columns and InitVars binds the
        ''' fields afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Binds each field by column name. DataColumnCollection returns Nothing for a missing
        ''' name, so an absent column leaves its field Nothing, and the row property that uses it
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcCodIdent = MyBase.Columns("CodIdent")
            Me.dcInvDiretto = MyBase.Columns("InvDiretto")
            Me.dcTipoStartUp = MyBase.Columns("TipoStartUp")
            Me.dcInvestimento = MyBase.Columns("Investimento")
            Me.dcDedDetra = MyBase.Columns("DedDetra")
            Me.dcFlagDedDetra = MyBase.Columns("FlagDedDetra")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The Add order fixes column ordinals, from FLAG at 0 to Sys_NumDic at 17. MaxLength on a
        ''' string column makes DataColumn reject longer values when a row is changed. For example,
        ''' a three-character text in FLAG, whose limit is 1, throws.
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
            ' The "PK" entry is only a marker in ExtendedProperties for whatever reads it. The
            ' real primary key is set by the unique constraint at the end, which also includes
            ' Sys_NumArc and Sys_Identity, neither of which carries the marker.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' The Int16 columns have no range limit of their own. Calcolo, InvDiretto and
            ' TipoStartUp are limited only by the checks in their row setters.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcCodIdent = New DataColumn("CodIdent", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodIdent.MaxLength = 20
            MyBase.Columns.Add(Me.dcCodIdent)
            Me.dcInvDiretto = New DataColumn("InvDiretto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInvDiretto)
            Me.dcTipoStartUp = New DataColumn("TipoStartUp", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoStartUp)
            ' Investimento and DedDetra are Int64. The row class reads them through GetFieldlong,
            ' which also takes a sign flag.
            Me.dcInvestimento = New DataColumn("Investimento", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcInvestimento)
            Me.dcDedDetra = New DataColumn("DedDetra", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDedDetra)
            Me.dcFlagDedDetra = New DataColumn("FlagDedDetra", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagDedDetra)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Each row made by NewRow receives the next value, 1, 2, 3 and so on. This value is
            ' what keeps rows apart when the four string key columns repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is no default value, so a row added without Sys_NumDic being set fails with
            ' NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes these five columns the table's PrimaryKey, which FindByKey needs,
            ' and makes key columns non-nullable. Because Sys_Identity is auto-numbered, two rows
            ' with identical values in the other four key columns still get distinct keys.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_147", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each Column property returns the cached field as it stands. On the table-constructor
        ''' path it is Nothing until InitVars has run.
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

        Public ReadOnly Property CodIdentColumn() As DataColumn
            Get
                Return Me.dcCodIdent
            End Get
        End Property

        Public ReadOnly Property InvDirettoColumn() As DataColumn
            Get
                Return Me.dcInvDiretto
            End Get
        End Property

        Public ReadOnly Property TipoStartUpColumn() As DataColumn
            Get
                Return Me.dcTipoStartUp
            End Get
        End Property

        Public ReadOnly Property InvestimentoColumn() As DataColumn
            Get
                Return Me.dcInvestimento
            End Get
        End Property

        Public ReadOnly Property DedDetraColumn() As DataColumn
            Get
                Return Me.dcDedDetra
            End Get
        End Property

        Public ReadOnly Property FlagDedDetraColumn() As DataColumn
            Get
                Return Me.dcFlagDedDetra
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

        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in the collection, including rows marked Deleted that are not
                ' yet accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_147Row
            Get
                ' Positional access into Rows. An index outside 0 to Count-1 throws. The cast
                ' holds because NewRowFromBuilder creates every row.
                Return CType(Me.Rows(index), _760_147Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' InitVars on the clone rebinds its column fields by name to its own columns. Without
            ' it, they would still point at this table's columns.
            Dim cln As _760_147DataTable = CType(MyBase.Clone, _760_147DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_147Row() As _760_147Row
            ' NewRow goes through NewRowFromBuilder, so the row is typed and already has its
            ' Sys_Identity value. It stays detached until Add_760_147Row.
            Return CType(Me.NewRow, _760_147Row)
        End Function

        Public Sub Remove_760_147Row(ByVal row As _760_147Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. The row then no
            ' longer appears among the table's pending changes.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_147Row(ByVal row As _760_147Row)
            ' Adding checks the constraints. A duplicate five-column key throws
            ' ConstraintException, a missing Sys_NumDic throws NoNullAllowedException, and a row
            ' that belongs to another table throws.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object, so For Each callers must cast each item to _760_147Row.
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every new row, including rows loaded by Merge and
            ' deserialization, which keeps the Item cast valid.
            Return New _760_147Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_147Row)
        End Function

        ''' <summary>
        ''' Rows.Find uses the primary key from the unique constraint, so the values must be passed
        ''' in that order. For example, FindByKey(a, b, c, d, 5) matches the row whose Sys_Identity
        ''' is 5 and whose four strings equal a to d. It returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_147Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_147Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write through the base-class field helpers, passing both
    ''' the current value and the column name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_147Row
        Inherits Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Owning table cast once at construction. Every property reads its column through this
        ''' field.
        ''' </summary>
        Private dt760_147 As _760_147DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once. Every property reads bridator column through it, so the
            ' row must be built by the table's NewRow.
            Me.dt760_147 = CType(Me.Table, _760_147DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Reading Me(column) uses the current version. On a row marked Deleted, this
                ' indexer throws before GetFieldString is reached.
                Return MyBase.GetFieldString(Me(Me.dt760_147.FLAGColumn), Me.dt760_147.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter reads the current value too and passes it with the new value to
                ' SetField. The write itself is left to SetField.
                MyBase.SetField(Me(Me.dt760_147.FLAGColumn), Value, Me.dt760_147.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.DatVarColumn), Me.dt760_147.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.DatVarColumn), Value, Me.dt760_147.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.OraVarColumn), Me.dt760_147.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.OraVarColumn), Value, Me.dt760_147.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.FlagEditColumn), Me.dt760_147.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.FlagEditColumn), Value, Me.dt760_147.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.ChiavePadreDicColumn), Me.dt760_147.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.ChiavePadreDicColumn), Value, Me.dt760_147.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.ChiavePadreCustomColumn), Me.dt760_147.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.ChiavePadreCustomColumn), Value, Me.dt760_147.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.ChiaveCustomColumn), Me.dt760_147.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.ChiaveCustomColumn), Value, Me.dt760_147.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_147.CalcoloColumn), Me.dt760_147.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is a substring test on the text "0|1", but an Int16 never prints a
                ' "|", so exactly 0 and 1 pass; -1 or 10 fail. If a two-digit code is added, bridator
                ' digits would pass too: with "0|1|12", 2 would also be accepted.
                If Not "0|1".Contains(Value.ToString()) Then
                    ' A rejected value only raises a modal message. The field keeps bridator previous
                    ' value and the caller gets no exception, so code that sets this property
                    ' can't tell from the call whether the write happened.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_147", Value.ToString))
                Else
                    ' Only values that pass the check reach SetField.
                    MyBase.SetField(Me(Me.dt760_147.CalcoloColumn), Value, Me.dt760_147.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.CodFisColumn), Me.dt760_147.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.CodFisColumn), Value, Me.dt760_147.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodIdent() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.CodIdentColumn), Me.dt760_147.CodIdentColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(Me.dt760_147.CodIdentColumn), Value, Me.dt760_147.CodIdentColumn.ColumnName)
            End Set
        End Property

        Public Property InvDiretto() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_147.InvDirettoColumn), Me.dt760_147.InvDirettoColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Value.ToString must occur inside "0|1|2". A negative number's "-" or a second
                ' digit cannot occur there, so only 0, 1 and 2 are written. For example, 3 shows
                ' the message and the field keeps its old value.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna InvDiretto della tabella 760_147", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt760_147.InvDirettoColumn), Value, Me.dt760_147.InvDirettoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoStartUp() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_147.TipoStartUpColumn), Me.dt760_147.TipoStartUpColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Accepts the same three values as InvDiretto, and a rejected value is handled the
                ' same way: a message and no write.
                If Not "0|1|2".Contains(Value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoStartUp della tabella 760_147", Value.ToString))
                Else
                    MyBase.SetField(Me(Me.dt760_147.TipoStartUpColumn), Value, Me.dt760_147.TipoStartUpColumn.ColumnName)
                End If
            End Set
        End Property


        Public Property Investimento() As Int64
            Get
                ' This form always passes False as the sign flag to GetFieldlong. The overload
                ' below lets the caller choose it.
                Return MyBase.GetFieldlong(Me(Me.dt760_147.InvestimentoColumn), Me.dt760_147.InvestimentoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_147.InvestimentoColumn), Value, Me.dt760_147.InvestimentoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload of the same name, distinguished by its Boolean argument. It differs
        ''' only in passing bolNegative through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Investimento(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_147.InvestimentoColumn), Me.dt760_147.InvestimentoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedDetra() As Int64
            Get
                ' Reads like Investimento, with False as the sign flag.
                Return MyBase.GetFieldlong(Me(Me.dt760_147.DedDetraColumn), Me.dt760_147.DedDetraColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                MyBase.SetField(Me(Me.dt760_147.DedDetraColumn), Value, Me.dt760_147.DedDetraColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Read-only overload that passes the caller's sign flag to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property DedDetra(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(Me.dt760_147.DedDetraColumn), Me.dt760_147.DedDetraColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FlagDedDetra() As Int16
            Get
                Return MyBase.GetFieldShort(Me(Me.dt760_147.FlagDedDetraColumn), Me.dt760_147.FlagDedDetraColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Unlike the other Int16 setters, this one has no allowed-value check, so any
                ' Int16 is passed to SetField.
                MyBase.SetField(Me(Me.dt760_147.FlagDedDetraColumn), Value, Me.dt760_147.FlagDedDetraColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dt760_147.Sys_NumArcColumn), Me.dt760_147.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Part of the primary key, so a change here is checked against the unique
                ' constraint for rows already in the table.
                MyBase.SetField(Me(Me.dt760_147.Sys_NumArcColumn), Value, Me.dt760_147.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_147.Sys_IdentityColumn), Me.dt760_147.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Writing here replaces the auto-numbered value and changes the row's key. A value
                ' already used by another row with the same four strings breaks the constraint.
                MyBase.SetField(Me(Me.dt760_147.Sys_IdentityColumn), Value, Me.dt760_147.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dt760_147.Sys_NumDicColumn), Me.dt760_147.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' The column rejects nulls, so this must be set before the row is added.
                MyBase.SetField(Me(Me.dt760_147.Sys_NumDicColumn), Value, Me.dt760_147.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
