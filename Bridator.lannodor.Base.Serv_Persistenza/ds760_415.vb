' Defines a strongly typed ADO.NET dataset that holds a single table, "760_415", of typed rows
' with string, short and long fields keyed on five columns. InitClass on the dataset and on the
' table builds the schema from code, while the deserializing constructor rebuilds it from a
' serialized XML schema and then calls InitVars to bind the cached column fields. Row properties
' read and write through those cached DataColumn fields. Any path that creates or copies a table
' (construction, deserialization, Clone) must finish by setting those fields, or every row
' accessor fails.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable so the dataset can travel through the binary serialization path handled by the
''' SerializationInfo constructor below.
''' </summary>
<DebuggerStepThrough(), _
Serializable()> _
Public Class ds760_415
Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the only table. It is set by InitClass, or by InitVars after
    ''' deserialization or Clone, and the _760_415 property returns it.
    ''' </summary>
    Private dt760_415 As _760_415DataTable

    ''' <summary>
    ''' Builds the table schema from code; no XML schema is involved on this path.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization rebuilds the schema first and loads row data afterwards. When the
    ''' "XmlSchema" entry is missing, it falls back to the same schema that InitClass builds from
    ''' code.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim MyXmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' A non-null schema string means the sender serialized its schema, so the table is rebuilt
        ' from it rather than from InitClass.
        If Not (MyXmlSchema Is Nothing) Then
            'the schema should be obtained from XmlSchema of DataSet
            Dim ds As New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(MyXmlSchema)))
            ' Lookup is by table name. If the schema has no "760_415" table, no typed table is
            ' added and the _760_415 property later returns Nothing.
            If Not (ds.Tables("760_415") Is Nothing) Then
                ' The typed table is added empty. The Merge below supplies its columns because it
                ' matches by table name.
                Tables.Add(New _760_415DataTable(ds.Tables("760_415")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into the existing typed table any columns and
            ' constraints it lacks. The False argument keeps current values if rows collide.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after Merge, because InitVars looks up columns by name and would find none
            ' before the merge.
            InitVars()
        Else
            ' Without a serialized schema, the local code-defined schema is used.
            InitClass()
        End If
        ' Row data is read only after the typed table and bridator columns exist, so incoming rows are
        ' created as _760_415Row.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field, and through it the table's column fields, to whatever the
    ''' Tables collection now holds. Deserialization and Clone depend on this.
    ''' </summary>
    Friend Sub InitVars()
        dt760_415 = CType(Tables("760_415"), _760_415DataTable)
        ' The table can be absent after deserialization when the schema lacked it, so bridator InitVars
        ' is only called when the table exists.
        If (Not (dt760_415) Is Nothing) Then
            dt760_415.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' The dataset name and constraint flag are set before the table is added, and
    ''' EnforceConstraints True means the unique key is checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_415"
        EnforceConstraints = True

        dt760_415 = New _760_415DataTable()
        Tables.Add(dt760_415)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being serialized as a separate property, so
    ''' tables are carried only through the schema and data handled in the SerializationInfo
    ''' constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as ShouldSerializeTables, for the Relations collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type with Is, so a table whose type derives from objtype does
    ''' not match. It returns the first match in Tables order, or Nothing if no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If dt.GetType() Is objtype Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Can be Nothing after deserialization from a schema that has no "760_415" table.
    ''' </summary>
    Public ReadOnly Property _760_415() As _760_415DataTable
        Get
            Return dt760_415
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the schema but no rows. The cast relies on the clone being of this same
    ''' type.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim dsClone As ds760_415 = CType(MyBase.Clone, ds760_415)
        ' Clone copies the tables but not the field, so the clone rebinds dt760_415 to bridator own
        ' table by name.
        dsClone.InitVars()
        Return dsClone
    End Function

    ''' <summary>
    ''' Typed table that defines the columns, caches each DataColumn in a field for the row
    ''' accessors, and makes every row it creates a _760_415Row.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_415DataTable
        Inherits DataTableBase
Implements IEnumerable
 
        ''' <summary>
        ''' Each dc field is filled by InitClass when the table is built from code, or by InitVars
        ''' when the columns arrive from elsewhere. Until then the fields are Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcAnno As DataColumn
        Private dcTipo As DataColumn
        Private dcAliquota As DataColumn
        Private dcSpesaSostMan As DataColumn
        Private dcSpesaSost As DataColumn
        Private dcDetrazione As DataColumn
        Private dcNumRata As DataColumn
        Private dcImpRata As DataColumn
        Private dcCalcolo As DataColumn
        Private dcNoConvRate As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Constructor for building from code. The property values set after InitClass must stay
        ''' the same as those in the DataTable constructor below, so a table has the same settings
        ''' however it was created.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_415")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns are not built here; the deserializing constructor adds this empty table and then
        ''' fills in bridator columns with Merge. InitVars must run after that, or every column field
        ''' stays Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Lookup by column name returns Nothing for a name that is absent, so a schema lacking a
        ''' column leaves that field Nothing, and only that row property fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcAnno = Columns("Anno")
            dcTipo = Columns("Tipo")
            dcAliquota = Columns("Aliquota")
            dcSpesaSostMan = Columns("SpesaSostMan")
            dcSpesaSost = Columns("SpesaSost")
            dcDetrazione = Columns("Detrazione")
            dcNumRata = Columns("NumRata")
            dcImpRata = Columns("ImpRata")
            dcCalcolo = Columns("Calcolo")
            dcNoConvRate = Columns("NoConvRate")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Strings longer than MaxLength are rejected by ADO.NET when assigned. For example, a
        ''' two-character FLAG throws instead of being cut to one character.
        ''' </summary>
        Private Sub InitClass()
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
            ' The "PK" extended property is only metadata stored on the column. The key actually
            ' enforced is the UniqueConstraint at the end of this method.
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

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, MappingType.Element)
            dcAnno.MaxLength = 4
            Columns.Add(dcAnno)

            ' Tipo, Aliquota and Calcolo are Int16 columns whose row setters also limit the
            ' values; see the row class.
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcTipo)

            dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcAliquota)

            ' Long columns have overloads on the row that take bolNegative; the single-argument
            ' getters pass False.
            dcSpesaSostMan = New DataColumn("SpesaSostMan", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcSpesaSostMan)

            dcSpesaSost = New DataColumn("SpesaSost", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcSpesaSost)

            dcDetrazione = New DataColumn("Detrazione", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcDetrazione)

            dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcNumRata)

            dcImpRata = New DataColumn("ImpRata", GetType(System.Int64), Nothing, MappingType.Element)
            Columns.Add(dcImpRata)

            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
            Columns.Add(dcCalcolo)

            dcNoConvRate = New DataColumn("NoConvRate", GetType(System.String), Nothing, MappingType.Element)
            dcNoConvRate.MaxLength = 1
            Columns.Add(dcNoConvRate)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' AutoIncrement with seed 1 and step 1 numbers new rows 1, 2, 3 and so on within this
            ' table. Because this column is part of the key, rows with equal text keys can still
            ' be told apart.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Has no default and does not allow nulls, so Sys_NumDic must be assigned before a new
            ' row is added to Rows, or ADO.NET throws on Add.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' Marked as the primary key (last argument True). Rows.Find in FindByKey therefore
            ' expects exactly these five values in this order. With EnforceConstraints on, two
            ' rows equal in all five columns cannot both be present.
            Constraints.Add(New UniqueConstraint("Uqc760_415", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

        End Sub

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

        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property SpesaSostManColumn() As DataColumn
            Get
                Return dcSpesaSostMan
            End Get
        End Property

        Public ReadOnly Property SpesaSostColumn() As DataColumn
            Get
                Return dcSpesaSost
            End Get
        End Property

        Public ReadOnly Property DetrazioneColumn() As DataColumn
            Get
                Return dcDetrazione
            End Get
        End Property

        Public ReadOnly Property NumRataColumn() As DataColumn
            Get
                Return dcNumRata
            End Get
        End Property

        Public ReadOnly Property ImpRataColumn() As DataColumn
            Get
                Return dcImpRata
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property NoConvRateColumn() As DataColumn
            Get
                Return dcNoConvRate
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

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast succeeds because NewRowFromBuilder makes every row of this table a _760_415Row.
        ''' Reading fields of a Deleted row at this index throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_415Row
            Get
                Return CType(Rows(index), _760_415Row)
            End Get
        End Property

        ''' <summary>
        ''' The clone has its own DataColumn objects. InitVars repoints the cached fields to them,
        ''' otherwise rows of the clone would index with the source table's columns and fail.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_415DataTable = CType(MyBase.Clone, _760_415DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already typed. It is detached
        ''' until Add_760_415Row, but it receives the next Sys_Identity value right away.
        ''' </summary>
        Public Function New_760_415Row() As _760_415Row
            Return CType(NewRow, _760_415Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
        ''' delete remains in the table's changes.
        ''' </summary>
        Public Sub Remove_760_415Row(ByVal row As _760_415Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The unique key, MaxLength and non-null Sys_NumDic rules are checked here, and a
        ''' violation throws before the row joins the table.
        ''' </summary>
        Public Sub Add_760_415Row(ByVal row As _760_415Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields rows as plain objects in collection order, Deleted rows included, so callers cast
        ''' each one to _760_415Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every new or loaded row, which is how deserialized and merged
        ''' rows become _760_415Row too.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_415Row(builder)
        End Function

        ''' <summary>
        ''' Tells ADO.NET which row type to use when it creates row arrays for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Type
            Return GetType(_760_415Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, _
                                  ByVal ChiavePadreCustom As String, _
                                  ByVal ChiaveCustom As String, _
                                  ByVal Sys_NumArc As String, _
                                  ByVal Sys_Identity As Integer) As _760_415Row
            ' Arguments map by position to the key columns of the UniqueConstraint. Find returns
            ' Nothing when no row matches, and the cast passes Nothing through.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, _
                                                ChiavePadreCustom, _
                                                ChiaveCustom, _
                                                Sys_NumArc, _
                                                Sys_Identity}), _760_415Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row whose properties read and write through the base helpers GetField* and SetField,
    ''' passing the column value and its name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_415Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table captured at construction. Every property goes through its cached column
        ''' fields, so those fields must be bound before any property is used.
        ''' </summary>
        Private dt760_415 As _760_415DataTable

        ''' <summary>
        ''' The row keeps bridator owning table so each property can reach the typed column objects.
        ''' Those are only set once InitClass or InitVars has run.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_415 = CType(Table, _760_415DataTable)
        End Sub

        ''' <summary>
        ''' String properties hand the raw column value and the column name to GetFieldString. How
        ''' DBNull is handled is up to that base helper.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_415.FLAGColumn), dt760_415.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.FLAGColumn), value, dt760_415.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_415.DatVarColumn), dt760_415.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.DatVarColumn), value, dt760_415.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_415.OraVarColumn), dt760_415.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.OraVarColumn), value, dt760_415.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_415.FlagEditColumn), dt760_415.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.FlagEditColumn), value, dt760_415.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_415.ChiavePadreDicColumn), dt760_415.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.ChiavePadreDicColumn), value, dt760_415.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_415.ChiavePadreCustomColumn), dt760_415.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.ChiavePadreCustomColumn), value, dt760_415.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_415.ChiaveCustomColumn), dt760_415.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.ChiaveCustomColumn), value, dt760_415.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_415.AnnoColumn), dt760_415.AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.AnnoColumn), value, dt760_415.AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads go through GetFieldShort. Writes are limited to a fixed set of values by the check
        ''' below.
        ''' </summary>
        Public Property Tipo() As Short
            Get
                Return GetFieldShort(Me(dt760_415.TipoColumn), dt760_415.TipoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check looks for the value's text inside the literal, so 0 to 5 pass. For
                ' example 7 gives "7", which is not found, and -1 gives "-1", also not found.
                If Not "0|1|2|3|4|5".Contains(value.ToString()) Then
                                ' A rejected value only shows a message box and returns, leaving
                                ' the stored Tipo unchanged. The caller gets no exception or
                                ' return value to detect it.
                                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_415", value.ToString()))
                Else
                    SetField(Me(dt760_415.TipoColumn), value, dt760_415.TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Aliquota() As Short
            Get
                Return GetFieldShort(Me(dt760_415.AliquotaColumn), dt760_415.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test as Tipo, allowing 0 to 3. For example, 4 is rejected with a
                ' message box and the column keeps its old value.
                If Not "0|1|2|3".Contains(value.ToString()) Then
                                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_415", value.ToString()))
                Else
                    SetField(Me(dt760_415.AliquotaColumn), value, dt760_415.AliquotaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The plain getter passes False as the third argument of GetFieldlong. The overload below
        ''' lets the caller choose that argument.
        ''' </summary>
        Public Property SpesaSostMan() As Long
            Get
                Return GetFieldlong(Me(dt760_415.SpesaSostManColumn), dt760_415.SpesaSostManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_415.SpesaSostManColumn), value, dt760_415.SpesaSostManColumn.ColumnName)
            End Set
        End Property

		''' <summary>
		''' Read-only overload of the same column that passes bolNegative straight to GetFieldlong.
		''' Assignments go through the parameterless property.
		''' </summary>
		Public ReadOnly Property SpesaSostMan(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_415.SpesaSostManColumn), dt760_415.SpesaSostManColumn.ColumnName, bolNegative )
			End Get
		End Property

        Public Property SpesaSost() As Long
            Get
                Return GetFieldlong(Me(dt760_415.SpesaSostColumn), dt760_415.SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_415.SpesaSostColumn), value, dt760_415.SpesaSostColumn.ColumnName)
            End Set
        End Property

		Public ReadOnly Property SpesaSost(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_415.SpesaSostColumn), dt760_415.SpesaSostColumn.ColumnName, bolNegative )
			End Get
		End Property

        Public Property Detrazione() As Long
            Get
                Return GetFieldlong(Me(dt760_415.DetrazioneColumn), dt760_415.DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_415.DetrazioneColumn), value, dt760_415.DetrazioneColumn.ColumnName)
            End Set
        End Property

		Public ReadOnly Property Detrazione(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_415.DetrazioneColumn), dt760_415.DetrazioneColumn.ColumnName, bolNegative )
			End Get
		End Property

        ''' <summary>
        ''' Unlike Tipo, Aliquota and Calcolo, NumRata accepts any Short with no value check.
        ''' </summary>
        Public Property NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_415.NumRataColumn), dt760_415.NumRataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_415.NumRataColumn), value, dt760_415.NumRataColumn.ColumnName)
            End Set
        End Property

        Public Property ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_415.ImpRataColumn), dt760_415.ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_415.ImpRataColumn), value, dt760_415.ImpRataColumn.ColumnName)
            End Set
        End Property

		Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Long
			Get
				Return GetFieldlong(Me(dt760_415.ImpRataColumn), dt760_415.ImpRataColumn.ColumnName, bolNegative )
			End Get
		End Property

        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_415.CalcoloColumn), dt760_415.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only "0" and "1" are found in the literal. For example, 2 shows the message box
                ' and Calcolo is not written.
                If Not "0|1".Contains(value.ToString()) Then
                                MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_415", value.ToString()))
                Else
                    SetField(Me(dt760_415.CalcoloColumn), value, dt760_415.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property NoConvRate() As String
            Get
                Return GetFieldString(Me(dt760_415.NoConvRateColumn), dt760_415.NoConvRateColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.NoConvRateColumn), value, dt760_415.NoConvRateColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_415.Sys_NumArcColumn), dt760_415.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_415.Sys_NumArcColumn), value, dt760_415.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by the column's auto-increment when the row is created. Assigning a
        ''' value that another row already has, with the same four other key columns, breaks the
        ''' unique key, which is enforced when the row is added or while it is in the table.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_415.Sys_IdentityColumn), dt760_415.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_415.Sys_IdentityColumn), value, dt760_415.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column allows no nulls and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_415.Sys_NumDicColumn), dt760_415.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dt760_415.Sys_NumDicColumn), value, dt760_415.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
