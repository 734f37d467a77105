' Defines a serializable typed DataSet with one table, 760_116, plus a typed table class and a
' typed row class nested inside it. The table's InitClass builds sixteen columns and a four-column
' primary key. Its InitVars only caches references to columns that already exist, so it must run
' after the columns are in place, whether they were created in code or merged in from a serialized
' schema. The DataSet, its table and each row each keep a field pointing at the typed table, and
' both Clone overrides re-run InitVars so those fields point at the copy. Row properties send
' every read and write through helpers of the base row class.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_116
    Inherits DataSetBase

#Region "client Info Area"

    ''' <summary>
    ''' Typed handle to the single table, set by InitClass or InitVars and returned by the _760_116
    ''' property. It stays Nothing if a deserialized schema had no table of that name.
    ''' </summary>
    Private dt760_116 As _760_116DataTable

    ''' <summary>
    ''' Builds an empty set whose table and columns come from code rather than from a schema.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema arrives as an XML string under the key XmlSchema, and the
    ''' table contents are read afterwards by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim xmlstring As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        ' Without a schema string it falls back to building the table and columns in code, as the
        ' parameterless constructor does.
        If xmlstring IsNot Nothing Then
            Dim ds As New DataSet
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(xmlstring)))
            ' The typed table is added first with only the name; the Merge below then adds the
            ' schema's columns to it, because MissingSchemaAction.Add creates whatever is missing.
            ' Without this step Merge would add a plain DataTable, and the DirectCast in InitVars
            ' would fail.
            If ds.Tables("760_116") IsNot Nothing Then
                Tables.Add(New _760_116DataTable(ds.Tables("760_116")))
            End If
            ' Name and EnforceConstraints are copied from the schema before merging, so the
            ' constraint setting applies to the merged structure.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge: before it the typed table has no columns, and every cached
            ' column field would be Nothing.
            InitVars()
        Else
            InitClass()
        End If


        ' Runs once the tables and columns exist, so the serialized rows have columns to land in.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the typed field by table name. When the table is absent, the field stays Nothing and
    ''' the column lookup is skipped, so callers of _760_116 must handle Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_116 = DirectCast(Tables("760_116"), _760_116DataTable)
        If dt760_116 Is Nothing Then
        Else
            dt760_116.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Called only by the parameterless constructor and the schema-less deserialization branch. The
    ''' table's own constructor builds all columns and the key.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_116"
        ' Keeps the table's unique key checked on every row Add.
        EnforceConstraints = True
        dt760_116 = New _760_116DataTable
        Tables.Add(dt760_116)

    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        'estrarre l'informazione dello schema fa in modo che il controllo sulle tabelle sia ininfluente
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        'estrarre l'informazione dello schema fa in modo che il controllo sulle Relations sia ininfluente
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables in collection order and returns the first whose runtime type equals objtype
    ''' exactly; a subclass of objtype does not match. For example, GetType(_760_116DataTable)
    ''' returns the table, while GetType(DataTableBase) returns Nothing. The cast assumes the
    ''' matched table derives from DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim Tavola As DataTable
        For Each Tavola In Me.Tables
            If Tavola.GetType Is objtype Then
                Return DirectCast(Tavola, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _760_116() As _760_116DataTable
        Get
            Return dt760_116
        End Get
    End Property
#End Region

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies the schema into a new instance of this type. The copy's typed field
        ' still has to be bound to its own table, which InitVars does by name.
        Dim cln As ds760_116 = CType(MyBase.Clone, ds760_116)
        cln.InitVars()
        Return cln
    End Function

#Region "Tabella _760_116"
    ''' <summary>
    ''' Typed table. Because NewRowFromBuilder and GetRowType are overridden, the rows it creates
    ''' are _760_116Row, which lets Item, New_760_116Row and FindByKey cast with DirectCast.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_116DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
#Region "Data Area"

        ''' <summary>
        ''' Cached column references, filled by InitClass when the columns are built here, or by
        ''' InitVars when they already exist.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcKeyDic As DataColumn
        Private dcKeyRagSoc As DataColumn
        Private dcKeyCodFis As DataColumn
        Private dcCodAnag As DataColumn
        Private dcSocEnte As DataColumn
        Private dcPronSta As DataColumn
        Private dcTipoDich As DataColumn
        Private dcTipoDich_IRAP As DataColumn
        Private dcStato As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn

#End Region

#Region "costruttori e init"

        ''' <summary>
        ''' Used for a fresh set: it builds the columns and key itself, then sets the base-class
        ''' metadata.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_116")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only on deserialization. It takes just the name of the schema table, not its
        ''' columns; those arrive through the DataSet's Merge, after which InitVars caches them. The
        ''' metadata values are the same as in the parameterless constructor.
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
        ''' Looks columns up by name; a name missing from the schema leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcKeyDic = Me.Columns("KeyDic")
            dcKeyRagSoc = Me.Columns("KeyRagSoc")
            dcKeyCodFis = Me.Columns("KeyCodFis")
            dcCodAnag = Me.Columns("CodAnag")
            dcSocEnte = Me.Columns("SocEnte")
            dcPronSta = Me.Columns("PronSta")
            dcTipoDich = Me.Columns("TipoDich")
            dcTipoDich_IRAP = Me.Columns("TipoDich_IRAP")
            dcStato = Me.Columns("Stato")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_ProcessId = Me.Columns("Sys_ProcessId")
            dcSys_UserNumber = Me.Columns("Sys_UserNumber")
        End Sub

        Private Sub InitClass()
            ' String columns get a MaxLength, and assigning a longer value raises an
            ' ArgumentException. For example, "AB" into FLAG fails because the limit is 1.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcKeyDic = New DataColumn("KeyDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyDic.MaxLength = 4
            ' The PK extended property is only a marker stored on the column. It does not put
            ' these four columns into the table's key, which is set by the constraint at the end.
            dcKeyDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyDic)

            dcKeyRagSoc = New DataColumn("KeyRagSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyRagSoc.MaxLength = 40
            dcKeyRagSoc.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyRagSoc)

            dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcKeyCodFis.MaxLength = 17
            dcKeyCodFis.ExtendedProperties.Add("PK", True)
            Columns.Add(dcKeyCodFis)

            dcCodAnag = New DataColumn("CodAnag", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodAnag.MaxLength = 12
            dcCodAnag.ExtendedProperties.Add("PK", True)
            Columns.Add(dcCodAnag)

            dcSocEnte = New DataColumn("SocEnte", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSocEnte)

            dcPronSta = New DataColumn("PronSta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPronSta.MaxLength = 1
            Columns.Add(dcPronSta)

            dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoDich)

            dcTipoDich_IRAP = New DataColumn("TipoDich_IRAP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipoDich_IRAP)

            dcStato = New DataColumn("Stato", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcStato)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Numbered automatically from 1 in steps of 1: the first row created gets 1, the next
            ' 2, and so on. A value set through the Sys_Identity property replaces the generated
            ' one.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' Sys_ProcessId and Sys_UserNumber have no default value. As key columns they must be
            ' set before the row is added.
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)

            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' The last argument True makes this the table's PrimaryKey. Bridator columns become
            ' non-null, and Rows.Find in FindByKey relies on it. A second row with the same
            ' four values raises a ConstraintException while constraints are enforced.
            Constraints.Add(New UniqueConstraint("Uqc760_116", New DataColumn() {dcKeyDic, dcSys_Identity, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub

#End Region

#Region "Column di Tabella _760_116"
        ''' <summary>
        ''' Column accessors return the cached fields, so they are Nothing until InitClass or
        ''' InitVars has run.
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

        Public ReadOnly Property KeyDicColumn() As DataColumn
            Get
                Return dcKeyDic
            End Get
        End Property

        Public ReadOnly Property KeyRagSocColumn() As DataColumn
            Get
                Return dcKeyRagSoc
            End Get
        End Property

        Public ReadOnly Property KeyCodFisColumn() As DataColumn
            Get
                Return dcKeyCodFis
            End Get
        End Property

        Public ReadOnly Property CodAnagColumn() As DataColumn
            Get
                Return dcCodAnag
            End Get
        End Property

        Public ReadOnly Property SocEnteColumn() As DataColumn
            Get
                Return dcSocEnte
            End Get
        End Property

        Public ReadOnly Property PronStaColumn() As DataColumn
            Get
                Return dcPronSta
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return dcTipoDich
            End Get
        End Property

        Public ReadOnly Property TipoDich_IRAPColumn() As DataColumn
            Get
                Return dcTipoDich_IRAP
            End Get
        End Property

        Public ReadOnly Property StatoColumn() As DataColumn
            Get
                Return dcStato
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property

#End Region

        ''' <summary>
        ''' The index is the row position in Rows; an out-of-range index raises
        ''' IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_116Row
            Get
                Return DirectCast(Rows(index), _760_116Row)
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' Copies the structure only; InitVars rebinds the column fields to the copy's columns
            ' so that the copy's rows do not read the original's.
            Dim cln As _760_116DataTable = CType(MyBase.Clone, _760_116DataTable)
            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' The row is created detached. It stays out of Rows until Add_760_116Row is called, so its
        ''' key values can be filled first.
        ''' </summary>
        Public Function New_760_116Row() As _760_116Row
            Return DirectCast(NewRow, _760_116Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row from the collection at once, so no Deleted row is left behind
        ''' for a later update pass.
        ''' </summary>
        Public Sub Remove_760_116Row(ByVal row As _760_116Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Constraints are checked here, so a missing Sys_ProcessId or Sys_UserNumber is rejected
        ''' at this point.
        ''' </summary>
        Public Sub Add_760_116Row(ByVal row As _760_116Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates in Rows order; the items come back as Object and need a cast to _760_116Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' The framework calls this for each row created in this table, so rows produced by NewRow
        ''' are also typed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_116Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_116Row)
        End Function

        ''' <summary>
        ''' The arguments must follow the column order of the key constraint. All four must match:
        ''' with a stored row of "A1", 3, 5, 0, the call FindByKey("A1", 3, 0, 0) returns Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal KeyDic As System.String, ByVal Sys_Identity As System.Int32, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _760_116Row
            Return DirectCast(Rows.Find(New Object() {KeyDic, Sys_Identity, Sys_ProcessId, Sys_UserNumber}), _760_116Row)
        End Function


    End Class
#End Region

#Region "Riga di Tabella _760_116"
    ''' <summary>
    ''' Typed row; each property reaches its column through the owning table's cached fields.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_116Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cast once in the constructor and used by every accessor to reach its
        ''' column.
        ''' </summary>
        Private dt760_116 As _760_116DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The DirectCast holds because only _760_116DataTable creates these rows, through
            ' NewRowFromBuilder.
            dt760_116 = DirectCast(Me.Table, _760_116DataTable)
        End Sub

        ''' <summary>
        ''' Each accessor passes the current field value and the column name to the base
        ''' helpers, which do the reading and writing. Adding a column means adding bridator field,
        ''' creation, lookup and property together.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                Return GetFieldString(Me(dt760_116.FLAGColumn), dt760_116.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.FLAGColumn), Value, dt760_116.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_116.DatVarColumn), dt760_116.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.DatVarColumn), Value, dt760_116.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_116.OraVarColumn), dt760_116.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.OraVarColumn), Value, dt760_116.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_116.FlagEditColumn), dt760_116.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.FlagEditColumn), Value, dt760_116.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property KeyDic() As System.String
            Get
                Return GetFieldString(Me(dt760_116.KeyDicColumn), dt760_116.KeyDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.KeyDicColumn), Value, dt760_116.KeyDicColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As System.String
            Get
                Return GetFieldString(Me(dt760_116.KeyRagSocColumn), dt760_116.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.KeyRagSocColumn), Value, dt760_116.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        Public Property KeyCodFis() As System.String
            Get
                Return GetFieldString(Me(dt760_116.KeyCodFisColumn), dt760_116.KeyCodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.KeyCodFisColumn), Value, dt760_116.KeyCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CodAnag() As System.String
            Get
                Return GetFieldString(Me(dt760_116.CodAnagColumn), dt760_116.CodAnagColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.CodAnagColumn), Value, dt760_116.CodAnagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 columns are read through GetFieldShort; the setter passes the Int16 value to
        ''' SetField unchanged.
        ''' </summary>
        Public Property SocEnte() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_116.SocEnteColumn), dt760_116.SocEnteColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_116.SocEnteColumn), Value, dt760_116.SocEnteColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As System.String
            Get
                Return GetFieldString(Me(dt760_116.PronStaColumn), dt760_116.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_116.PronStaColumn), Value, dt760_116.PronStaColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_116.TipoDichColumn), dt760_116.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_116.TipoDichColumn), Value, dt760_116.TipoDichColumn.ColumnName)
            End Set
        End Property

        Public Property TipoDich_IRAP() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_116.TipoDich_IRAPColumn), dt760_116.TipoDich_IRAPColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_116.TipoDich_IRAPColumn), Value, dt760_116.TipoDich_IRAPColumn.ColumnName)
            End Set
        End Property

        Public Property Stato() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_116.StatoColumn), dt760_116.StatoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_116.StatoColumn), Value, dt760_116.StatoColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                ' Sys_Identity is read through GetFieldInt, like the other Int32 columns.
                Return GetFieldInt(Me(dt760_116.Sys_IdentityColumn), dt760_116.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Writing here overrides the generated number. Because the column is part of the
                ' key, the new value can clash with another row's key while constraints are
                ' enforced.
                SetField(Me(dt760_116.Sys_IdentityColumn), Value, dt760_116.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_116.Sys_ProcessIdColumn), dt760_116.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Sys_ProcessId is part of the key, so changing it also changes which FindByKey
                ' call locates this row.
                SetField(Me(dt760_116.Sys_ProcessIdColumn), Value, dt760_116.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As System.Int32
            Get
                Return GetFieldInt(Me(dt760_116.Sys_UserNumberColumn), dt760_116.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Sys_UserNumber is the last key column. Like the others, it cannot be cleared
                ' once the row is in the table.
                SetField(Me(dt760_116.Sys_UserNumberColumn), Value, dt760_116.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

    End Class
#End Region

End Class
