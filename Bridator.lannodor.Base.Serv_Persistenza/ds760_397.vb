''' <summary>
''' Typed data set holding the single table 760_397 and bridator typed row class.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_397
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the only table, which the typed accessors read. InitClass sets it for a
    ''' new instance, and InitVars sets it for a deserialized or cloned one. It stays Nothing when
    ''' no table named "760_397" exists.
    ''' </summary>
    Private dt760_397 As _760_397DataTable

    ''' <summary>
    ''' Calls the base constructor first, then InitClass. InitClass creates the typed table with all
    ''' its columns and its six-column unique key, and adds it to Tables.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Rebuilds the data set from serialized state. When the stored data carries an "XmlSchema"
    ''' string, the table is recreated from that schema. When it does not, the table is built
    ''' exactly as the parameterless constructor builds it. GetSerializationData then runs on
    ''' whichever table ended up in place.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema text is read under the name "XmlSchema". A Nothing result sends control to
        ' the Else branch, which calls InitClass.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A typed table is added only when the schema holds a table named exactly "760_397".
            ' If it does not, Tables stays without it, and InitVars later leaves the cached field
            ' Nothing.
            If Not (ds.Tables("760_397") Is Nothing) Then Me.Tables.Add(New _760_397DataTable(ds.Tables("760_397")))
            ' The data set name and the EnforceConstraints setting come from the stored schema,
            ' not from the defaults in InitClass. So a data set that was saved with constraints
            ' off comes back with them off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds the schema's columns to the empty typed table. The
            ' constructor used for that table builds no columns of bridator own.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Merge created the columns by name, so the cached field references must now be
            ' rebound. Without this call, the _760_397 property would return Nothing and every row
            ' property would fail on a Nothing column.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by its name "760_397" and casts it. When no table by that name exists,
    ''' the field becomes Nothing and the table's InitVars is skipped. When a table of that name
    ''' exists but is not a _760_397DataTable, CType throws InvalidCastException.
    ''' </summary>
    Friend Sub InitVars()
        dt760_397 = CType(Me.Tables("760_397"), _760_397DataTable)
        If Not dt760_397 Is Nothing Then dt760_397.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "ds760_397"
        ' With EnforceConstraints True, the six-column unique key and the AllowDBNull = False
        ' rules are checked immediately on Rows.Add and on edits, rather than being deferred.
        Me.EnforceConstraints = True
        dt760_397 = New _760_397DataTable()
        Me.Tables.Add(dt760_397)
    End Sub

    ''' <summary>
    ''' The component model consults ShouldSerialize methods. Returning False here and in
    ''' ShouldSerializeRelations keeps both collections out of that process, because the
    ''' constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on exact runtime type through Object.Equals, so a table whose type is only derived
    ''' from objtype does not match. The first match in Tables order is returned, and Nothing comes
    ''' back when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each tb As System.Data.DataTable In Tables
            If System.Object.Equals(tb.GetType, objtype) Then
                Return CType(tb, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached table without looking it up again, so it reflects whatever InitClass or
    ''' InitVars last stored. After deserialization from a schema without this table, it is Nothing.
    ''' </summary>
    Public ReadOnly Property _760_397() As _760_397DataTable
        Get
            Return dt760_397
        End Get
    End Property

    ''' <summary>
    ''' Base Clone returns a new ds760_397 holding bridator own copy of the table. InitVars points the
    ''' copy's cached table field at that copy, not at this instance's table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_397 = CType(MyBase.Clone, ds760_397)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_397DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' One cached DataColumn per column, so row properties reach their column without a lookup
        ''' by name. InitClass fills these fields when it creates the columns, and InitVars refills
        ''' them by name after Merge or Clone.
        ''' </summary>
        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiavePadreMov As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcChiaveMov As DataColumn
        Dim dcCalcolo As DataColumn
        Dim dcDenomDip As DataColumn
        Dim dcDatPart As DataColumn
        Dim dcDatArr As DataColumn
        Dim dcNumGG As DataColumn
        Dim dcEstremiDoc As DataColumn
        Dim dcDenomCli As DataColumn
        Dim dcCodComDest As DataColumn
        Dim dcComDest As DataColumn
        Dim dcProDest As DataColumn
        Dim dcCapDest As DataColumn
        Dim dcIndDest As DataColumn
        Dim dcTipo As DataColumn
        Dim dcProvenienza As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used by InitClass of the data set. The columns and the key are created first, and then
        ''' the same five base-class settings are assigned as in the other constructor.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_397")
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Takes only the TableName from the given table. No columns are copied. The caller must
        ''' therefore add columns, as Merge does in the deserializing constructor, and then call
        ''' InitVars before any typed access works.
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
        ''' Rebinds each column field by name after columns were created elsewhere: by Merge, or by
        ''' Clone. A name that is not found leaves bridator field Nothing, and the matching typed
        ''' property then fails when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiavePadreMov = MyBase.Columns("ChiavePadreMov")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcDenomDip = MyBase.Columns("DenomDip")
            dcDatPart = MyBase.Columns("DatPart")
            dcDatArr = MyBase.Columns("DatArr")
            dcNumGG = MyBase.Columns("NumGG")
            dcEstremiDoc = MyBase.Columns("EstremiDoc")
            dcDenomCli = MyBase.Columns("DenomCli")
            dcCodComDest = MyBase.Columns("CodComDest")
            dcComDest = MyBase.Columns("ComDest")
            dcProDest = MyBase.Columns("ProDest")
            dcCapDest = MyBase.Columns("CapDest")
            dcIndDest = MyBase.Columns("IndDest")
            dcTipo = MyBase.Columns("Tipo")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' Each String column gets a MaxLength. Storing a longer value throws
            ' ArgumentException, so FLAG accepts one character and DatVar at most six. The Int16
            ' columns have no length rule and hold values from -32768 to 32767.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property is only metadata. DataTable does not use it to build a
            ' key. It is set on the five Chiave columns and on DenomDip, whereas the actual unique
            ' key below covers the five Chiave columns plus Sys_NumArc. Code that reads this flag
            ' therefore sees a different set of columns than the constraint.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreMov.MaxLength = 4
            dcChiavePadreMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreMov)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' Calcolo accepts DBNull at table level. Its allowed values, 0 and 1, are checked only
            ' in the row's property setter, so writing through the indexer or by loading data
            ' bypasses that check.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomDip.MaxLength = 60
            ' DenomDip carries the PK flag but is not part of the unique constraint, so two rows
            ' may share a DenomDip as long as the six key values differ.
            dcDenomDip.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcDenomDip)
            dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatPart.MaxLength = 8
            MyBase.Columns.Add(dcDatPart)
            dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatArr.MaxLength = 8
            MyBase.Columns.Add(dcDatArr)
            dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumGG)
            dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcEstremiDoc.MaxLength = 10
            MyBase.Columns.Add(dcEstremiDoc)
            dcDenomCli = New DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDenomCli.MaxLength = 60
            MyBase.Columns.Add(dcDenomCli)
            dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodComDest.MaxLength = 4
            MyBase.Columns.Add(dcCodComDest)
            dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcComDest.MaxLength = 28
            MyBase.Columns.Add(dcComDest)
            dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcProDest.MaxLength = 2
            MyBase.Columns.Add(dcProDest)
            dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCapDest.MaxLength = 5
            MyBase.Columns.Add(dcCapDest)
            dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIndDest.MaxLength = 30
            MyBase.Columns.Add(dcIndDest)
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTipo)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is numbered by the table itself, with seed 1 and step 1. The first
            ' generated row gets 1, the next 2, and so on. It is not part of the unique key.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic refuses DBNull and has no default or auto-increment. A new row needs a
            ' value here before it is added, otherwise Rows.Add fails while constraints are
            ' enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' This is the table's primary key (last argument True). It covers six columns: the
            ' five Chiave columns and then Sys_NumArc. As key columns they refuse DBNull. While
            ' EnforceConstraints is on, adding a second row with the same six values throws.
            ' FindByKey expects bridator values in this same order.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_397", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' These column properties return the cached fields. They are Nothing when InitVars could
        ''' not find a column by that name, and then the matching row property fails.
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
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property DenomDipColumn() As DataColumn
            Get
                Return dcDenomDip
            End Get
        End Property
        Public ReadOnly Property DatPartColumn() As DataColumn
            Get
                Return dcDatPart
            End Get
        End Property
        Public ReadOnly Property DatArrColumn() As DataColumn
            Get
                Return dcDatArr
            End Get
        End Property
        Public ReadOnly Property NumGGColumn() As DataColumn
            Get
                Return dcNumGG
            End Get
        End Property
        Public ReadOnly Property EstremiDocColumn() As DataColumn
            Get
                Return dcEstremiDoc
            End Get
        End Property
        Public ReadOnly Property DenomCliColumn() As DataColumn
            Get
                Return dcDenomCli
            End Get
        End Property
        Public ReadOnly Property CodComDestColumn() As DataColumn
            Get
                Return dcCodComDest
            End Get
        End Property
        Public ReadOnly Property ComDestColumn() As DataColumn
            Get
                Return dcComDest
            End Get
        End Property
        Public ReadOnly Property ProDestColumn() As DataColumn
            Get
                Return dcProDest
            End Get
        End Property
        Public ReadOnly Property CapDestColumn() As DataColumn
            Get
                Return dcCapDest
            End Get
        End Property
        Public ReadOnly Property IndDestColumn() As DataColumn
            Get
                Return dcIndDest
            End Get
        End Property
        Public ReadOnly Property TipoColumn() As DataColumn
            Get
                Return dcTipo
            End Get
        End Property
        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        ''' Rows.Count includes rows marked Deleted until AcceptChanges runs, so this count can
        ''' exceed the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Casts the row at position index to the typed row. An index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException. A row at that position may be in Deleted state, and reading
        ''' its fields then throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_397Row
            Get
                Return CType(MyBase.Rows(index), _760_397Row)
            End Get
        End Property

        ''' <summary>
        ''' The cloned table has bridator own columns. Without InitVars, bridator cached column fields would
        ''' be empty.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_397DataTable = CType(MyBase.Clone, _760_397DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast always succeeds. The row is
        ''' detached and belongs to no collection until Add_760_397Row is called.
        ''' </summary>
        Public Function New_760_397Row() As _760_397Row
            Return CType(Me.NewRow, _760_397Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted.
        ''' No deletion is left in the table's change tracking.
        ''' </summary>
        Public Sub Remove_760_397Row(ByVal row As _760_397Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Key uniqueness and the not-null rules are checked here. A second row with the same six
        ''' key values throws ConstraintException while EnforceConstraints is on. A row that belongs
        ''' to another table throws ArgumentException.
        ''' </summary>
        Public Sub Add_760_397Row(ByVal row As _760_397Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying DataRow objects. A For Each loop with a _760_397Row loop
        ''' variable casts each item, which works because every row of this table is built as
        ''' _760_397Row.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is what makes NewRow, Merge and loading create _760_397Row instances
        ''' instead of plain DataRow. GetRowType reports the same type to the table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_397Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_397Row)
        End Function
        ''' <summary>
        ''' Rows.Find uses the primary key set by the unique constraint in InitClass. The arguments
        ''' follow that constraint's column order, so swapping two of them searches a different key.
        ''' When no row matches, the result is Nothing rather than an exception.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiavePadreMov As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _760_397Row
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_397Row)
        End Function

    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_397Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Cached owning table, used by every property to reach its column. It is taken once from
        ''' Me.Table, which the DataRowBuilder has already tied to the typed table.
        ''' </summary>
        Dim dt760_397 As _760_397DataTable

        ''' <summary>
        ''' Called only through NewRowFromBuilder. Because of that, Me.Table is always a
        ''' _760_397DataTable and the cast cannot fail.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_397 = CType(Me.Table, _760_397DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes the current cell value and the column name to a base-class
                ' helper, which produces the String result. The Short and Int32 properties use
                ' GetFieldShort and GetFieldInt in the same way.
                Return GetFieldString(Of Object)(Me(dt760_397.FLAGColumn), dt760_397.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Each setter passes the indexer expression Me(column), the new value and the
                ' column name to SetField. If SetField declares its first parameter ByRef, Visual
                ' Basic writes the result back to the row through that indexer.
                SetField(Of String)(Me(dt760_397.FLAGColumn), Value, dt760_397.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.DatVarColumn), dt760_397.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.DatVarColumn), Value, dt760_397.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.OraVarColumn), dt760_397.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.OraVarColumn), Value, dt760_397.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.FlagEditColumn), dt760_397.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.FlagEditColumn), Value, dt760_397.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ChiavePadreDicColumn), dt760_397.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The five Chiave columns and Sys_NumArc form the unique key. Changing one of them
                ' on a row that is already in the table re-checks uniqueness, and a clash throws
                ' ConstraintException while constraints are enforced.
                SetField(Of String)(Me(dt760_397.ChiavePadreDicColumn), Value, dt760_397.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ChiavePadreCustomColumn), dt760_397.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.ChiavePadreCustomColumn), Value, dt760_397.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreMov() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ChiavePadreMovColumn), dt760_397.ChiavePadreMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.ChiavePadreMovColumn), Value, dt760_397.ChiavePadreMovColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ChiaveCustomColumn), dt760_397.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.ChiaveCustomColumn), Value, dt760_397.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ChiaveMovColumn), dt760_397.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.ChiaveMovColumn), Value, dt760_397.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt760_397.CalcoloColumn), dt760_397.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is a substring test on "0|1". It accepts 0 and 1 and rejects 10,
                ' because "10" does not appear in that text. A rejected value shows a message box
                ' and leaves the field unchanged. Nothing is thrown, so a caller can detect the
                ' rejection only by reading the value back.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_397", Value.ToString))
                Else
                    SetField(Of Short)(Me(dt760_397.CalcoloColumn), Value, dt760_397.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property DenomDip() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.DenomDipColumn), dt760_397.DenomDipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.DenomDipColumn), Value, dt760_397.DenomDipColumn.ColumnName)
            End Set
        End Property
        Public Property DatPart() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.DatPartColumn), dt760_397.DatPartColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.DatPartColumn), Value, dt760_397.DatPartColumn.ColumnName)
            End Set
        End Property
        Public Property DatArr() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.DatArrColumn), dt760_397.DatArrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.DatArrColumn), Value, dt760_397.DatArrColumn.ColumnName)
            End Set
        End Property
        Public Property NumGG() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt760_397.NumGGColumn), dt760_397.NumGGColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Unlike Calcolo and Tipo, NumGG has no value check here. Any Short is passed to
                ' SetField.
                SetField(Of Short)(Me(dt760_397.NumGGColumn), Value, dt760_397.NumGGColumn.ColumnName)
            End Set
        End Property
        Public Property EstremiDoc() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.EstremiDocColumn), dt760_397.EstremiDocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.EstremiDocColumn), Value, dt760_397.EstremiDocColumn.ColumnName)
            End Set
        End Property
        Public Property DenomCli() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.DenomCliColumn), dt760_397.DenomCliColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.DenomCliColumn), Value, dt760_397.DenomCliColumn.ColumnName)
            End Set
        End Property
        Public Property CodComDest() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.CodComDestColumn), dt760_397.CodComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.CodComDestColumn), Value, dt760_397.CodComDestColumn.ColumnName)
            End Set
        End Property
        Public Property ComDest() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ComDestColumn), dt760_397.ComDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.ComDestColumn), Value, dt760_397.ComDestColumn.ColumnName)
            End Set
        End Property
        Public Property ProDest() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.ProDestColumn), dt760_397.ProDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.ProDestColumn), Value, dt760_397.ProDestColumn.ColumnName)
            End Set
        End Property
        Public Property CapDest() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.CapDestColumn), dt760_397.CapDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.CapDestColumn), Value, dt760_397.CapDestColumn.ColumnName)
            End Set
        End Property
        Public Property IndDest() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.IndDestColumn), dt760_397.IndDestColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_397.IndDestColumn), Value, dt760_397.IndDestColumn.ColumnName)
            End Set
        End Property
        Public Property Tipo() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt760_397.TipoColumn), dt760_397.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same substring test as Calcolo, here over "0|1|2". It accepts 0, 1 and 2, and
                ' rejects 12 because "12" does not appear in "0|1|2". On rejection a message box
                ' is shown and the field keeps bridator old value.
                If Not "0|1|2".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_397", Value.ToString))
                Else
                    SetField(Of Short)(Me(dt760_397.TipoColumn), Value, dt760_397.TipoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Provenienza() As Short
            Get
                Return GetFieldShort(Of Object)(Me(dt760_397.ProvenienzaColumn), dt760_397.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Provenienza has no value check either, although its column has the same Int16
                ' type as Tipo.
                SetField(Of Short)(Me(dt760_397.ProvenienzaColumn), Value, dt760_397.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Of Object)(Me(dt760_397.Sys_NumArcColumn), dt760_397.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Sys_NumArc is the sixth key column. Setting it can therefore throw
                ' ConstraintException when another row already holds the same six key values.
                SetField(Of String)(Me(dt760_397.Sys_NumArcColumn), Value, dt760_397.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Of Object)(Me(dt760_397.Sys_IdentityColumn), dt760_397.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' The setter does not block explicit values on the auto-increment column. An
                ' assigned value replaces the number that the table generated.
                SetField(Of Int32)(Me(dt760_397.Sys_IdentityColumn), Value, dt760_397.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Of Object)(Me(dt760_397.Sys_NumDicColumn), dt760_397.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Sys_NumDic refuses DBNull, so this property is the only typed way to give a new
                ' row the value it needs before Add_760_397Row.
                SetField(Of Int32)(Me(dt760_397.Sys_NumDicColumn), Value, dt760_397.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
