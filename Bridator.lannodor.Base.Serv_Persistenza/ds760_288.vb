' Defines a serializable typed DataSet with one table, 760_288. The typed table builds a fixed set
' of columns with length limits, an auto-incrementing identity and a five-column primary key, and
' its typed rows expose each column as a property through the base class field helpers. The table
' is built either by InitClass on normal construction or, during deserialization, as an empty
' shell whose columns come from merging the schema stored in the serialized XmlSchema string. On
' both paths, and again after Clone, InitVars must run so the cached DataTable and DataColumn
' fields refer to the objects actually held in the collections. Rows are created through NewRow,
' which goes through NewRowFromBuilder to produce the typed row, and that row keeps its owning
' table for all column access.
Imports Bridator.Framework.Base.Serv_DefBase

<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_288
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed table behind the _760_288 property; it stays Nothing when a deserialized schema
    ''' has no table named 760_288.
    ''' </summary>
    Dim dt760_288 As _760_288DataTable

    Public Sub New()
        MyBase.new()
        ' Builds the table and its columns directly in code rather than from a serialized schema.
        InitClass()
    End Sub

    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' Deserialization path: the schema string is read into a temporary DataSet, and only a
        ' table named 760_288 is turned into the typed table; any other tables in that schema are
        ' added by the Merge below as plain DataTables.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The wrapping constructor copies only the table name, so the typed table starts with
            ' no columns; Merge fills them in by matching on that name.
            If Not (ds.Tables("760_288") Is Nothing) Then Me.Tables.Add(New _760_288DataTable(ds.Tables("760_288")))

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the columns and constraints from the temporary schema
            ' are added to the same-named tables here; the rows themselves are restored later by
            ' GetSerializationData.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must run after Merge, because before it the typed table had no columns for InitVars
            ' to bind.
            InitVars()
        Else
            ' No schema was serialized, so the layout is rebuilt from code exactly as the public
            ' constructor does.
            InitClass()
        End If

        'Ricopio l'eventuale XmlSchema
        Me.GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Re-finds the table by name and then rebinds its column fields; callers use it after
    ''' deserialization and cloning, when the cached references would otherwise be Nothing or point
    ''' at other instances.
    ''' </summary>
    Friend Sub InitVars()
        dt760_288 = CType(Tables("760_288"), _760_288DataTable)
        If Not dt760_288 Is Nothing Then
            dt760_288.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' Sets the dataset name and turns on constraint checking, so the unique key declared by the
    ''' table is enforced as rows are added.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_288"
        EnforceConstraints = True

        'Strange, ma se le tabelle sono in sequenza il loro caricamento avviene in modo corretto
        dt760_288 = New _760_288DataTable
        Tables.Add(dt760_288)


    End Sub

    'Struttura standard per la gestione del caso Parent/Child
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the Tables collection from being serialized as a property of its
        ' own; the layout travels through the schema instead.
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same rule for Relations; this dataset declares none in code.
        Return False
    End Function

    'N.B. se la tabella non e' presente in questo dataset non ritorna nulla
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' The match uses Is on the exact runtime type, so a subclass of the requested type is not
        ' returned; passing GetType(_760_288DataTable) returns the typed table, and any other type
        ' gives Nothing.
        For Each dt As DataTable In Tables
            If dt.GetType Is objtype Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Gestione tabella 760_288
    Public ReadOnly Property _760_288() As _760_288DataTable
        Get
            ' Returns Nothing if InitVars found no 760_288 table, for example after deserializing
            ' a schema without it.
            Return Me.dt760_288
        End Get

    End Property

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Aggiunto il 24/10/2008
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base clone copies the schema into a new ds760_288, and InitVars then points the
        ' cached field at the clone's own table instead of leaving it as set during construction.
        Dim cln As ds760_288 = CType(MyBase.Clone, ds760_288)
        cln.InitVars()
        Return cln
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''''''''''''''''''''''''''''''        760_288         '''''''''''''''''''''''''''''''''''''''''''''''''
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_288DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column references cached for the typed properties; InitClass sets them when it creates
        ''' the columns, and InitVars sets them again by name lookup.
        ''' </summary>
        Dim dcFLAG As DataColumn
        Dim dcDatVar As DataColumn
        Dim dcOraVar As DataColumn
        Dim dcFlagEdit As DataColumn
        Dim dcChiavePadreDic As DataColumn
        Dim dcChiavePadreCustom As DataColumn
        Dim dcChiaveCustom As DataColumn
        Dim dcCalcolo As DataColumn
        Dim dcS_Imp As DataColumn
        Dim dcS_CodFis As DataColumn
        Dim dcS_NumRata As DataColumn
        Dim dcS_Rata As DataColumn
        Dim dcS_Cre As DataColumn
        Dim dcS_Quota As DataColumn
        Dim dcSys_NumArc As DataColumn
        Dim dcSys_Identity As DataColumn
        Dim dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Creates the full column layout and then sets the base class metadata.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_288")
            InitClass()

            ' Both constructors assign the same database name, year, schema, update order and
            ' program namespace values, so a table built from code and one rebuilt during
            ' deserialization carry the same metadata.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only when wrapping a deserialized table: it takes the name but no columns, which
        ''' arrive afterwards through the dataset's Merge.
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
        ''' Each lookup is by column name; a name missing from the table leaves that field Nothing,
        ''' and the matching row property would then fail when used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadreDic = Columns("ChiavePadreDic")
            dcChiavePadreCustom = Columns("ChiavePadreCustom")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcCalcolo = Columns("Calcolo")
            dcS_Imp = Columns("S_Imp")
            dcS_CodFis = Columns("S_CodFis")
            dcS_NumRata = Columns("S_NumRata")
            dcS_Rata = Columns("S_Rata")
            dcS_Cre = Columns("S_Cre")
            dcS_Quota = Columns("S_Quota")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Columns are added in a fixed order. String columns get a MaxLength, and the DataTable
        ''' rejects a longer value when it is set; for example, assigning "AB" to FLAG (limit 1)
        ''' throws.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the three key columns carry the PK extended property, while the constraint at
            ' the end also covers Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            ' Numeric columns have no length limit; the allowed values for Calcolo are checked
            ' only in the typed row setter, not by the column.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)
            dcS_Imp = New DataColumn("S_Imp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_Imp.MaxLength = 1
            Columns.Add(dcS_Imp)
            dcS_CodFis = New DataColumn("S_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcS_CodFis.MaxLength = 16
            Columns.Add(dcS_CodFis)
            dcS_NumRata = New DataColumn("S_NumRata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_NumRata)
            dcS_Rata = New DataColumn("S_Rata", GetType(Short), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_Rata)
            dcS_Cre = New DataColumn("S_Cre", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_Cre)
            dcS_Quota = New DataColumn("S_Quota", GetType(Long), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcS_Quota)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)
            ' The identity must be non-null and is numbered by the table itself, starting at 1 and
            ' increasing by 1: three new rows get 1, 2 and 3 unless a value is assigned
            ' explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-null with no default, so a row added without setting Sys_NumDic is rejected with
            ' a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)
            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByKey relies on; because Sys_Identity is part of it, rows with equal values
            ' in the other four columns stay distinct as long as the identity is auto-assigned.
            Constraints.Add(New UniqueConstraint("Uqc760_288", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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


        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property


        Public ReadOnly Property S_ImpColumn() As DataColumn
            Get
                Return dcS_Imp
            End Get
        End Property


        Public ReadOnly Property S_CodFisColumn() As DataColumn
            Get
                Return dcS_CodFis
            End Get
        End Property


        Public ReadOnly Property S_NumRataColumn() As DataColumn
            Get
                Return dcS_NumRata
            End Get
        End Property


        Public ReadOnly Property S_RataColumn() As DataColumn
            Get
                Return dcS_Rata
            End Get
        End Property


        Public ReadOnly Property S_CreColumn() As DataColumn
            Get
                Return dcS_Cre
            End Get
        End Property


        Public ReadOnly Property S_QuotaColumn() As DataColumn
            Get
                Return dcS_Quota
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
        ''' Number of rows in the collection, including rows marked Deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' Casts the row at that position; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_288Row
            Get
                Return CType(Rows(index), _760_288Row)
            End Get
        End Property


        ''' <summary>
        ''' Same rebinding as the dataset Clone: the cloned table re-finds its own columns by name.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_288DataTable = CType(MyBase.Clone, _760_288DataTable)
            cln.InitVars()
            Return cln
        End Function


        Public Function New_760_288Row() As _760_288Row
            ' NewRow calls NewRowFromBuilder, so the cast always succeeds; the row is detached
            ' until it is passed to Add_760_288Row.
            Return CType(Me.NewRow, _760_288Row)
        End Function


        Public Sub Remove_760_288Row(ByVal row As _760_288Row)
            ' Rows.Remove takes the row out completely rather than marking it Deleted, so no
            ' pending delete is left for later processing.
            Rows.Remove(row)
        End Sub


        Public Sub Add_760_288Row(ByVal row As _760_288Row)
            ' Adding runs the column and key checks: a duplicate of the five-column key, or a null
            ' Sys_NumDic, throws here.
            Rows.Add(row)
        End Sub


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as DataRow objects; each can be cast to _760_288Row because all of
            ' them come from NewRowFromBuilder.
            Return Rows.GetEnumerator
        End Function


        Protected Overloads Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The hook NewRow uses to build every row, which is what makes all rows of this table
            ' typed.
            Return New _760_288Row(builder)
        End Function


        Protected Overrides Function GetRowType() As System.Type
            ' Tells DataTable which row type to use when it creates typed row arrays.
            Return GetType(_760_288Row)
        End Function

        '/// <summary>
        '/// Gets A row search upon the primary key
        '/// </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_288Row
            ' Values must follow the constraint's column order; for example, FindByKey("A001",
            ' "B01", "C01", "001", 5) looks for that exact combination and returns Nothing when no
            ' row matches.
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_288Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row for 760_288. Each property reads and writes bridator column by name through the base
    ''' field helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_288Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning typed table, taken from Me.Table when the row is built; every property gets its
        ''' column object from it.
        ''' </summary>
        Dim dt760_288 As _760_288DataTable
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning typed table is cached once at construction, and every property reads bridator
            ' columns through it.
            Me.dt760_288 = CType(Me.Table, _760_288DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The getter hands the raw cell value and the column name to the base helper,
                ' which decides how the stored value becomes a String; the setter likewise passes
                ' the value and name to SetField.
                Return GetFieldString(Me(dt760_288.FLAGColumn), dt760_288.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.FLAGColumn), Value, dt760_288.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_288.DatVarColumn), dt760_288.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.DatVarColumn), Value, dt760_288.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_288.OraVarColumn), dt760_288.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.OraVarColumn), Value, dt760_288.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_288.FlagEditColumn), dt760_288.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.FlagEditColumn), Value, dt760_288.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_288.ChiavePadreDicColumn), dt760_288.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.ChiavePadreDicColumn), Value, dt760_288.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_288.ChiavePadreCustomColumn), dt760_288.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.ChiavePadreCustomColumn), Value, dt760_288.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_288.ChiaveCustomColumn), dt760_288.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.ChiaveCustomColumn), Value, dt760_288.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' Calcolo is read through the Short helper, matching the Short type of the column.
                Return GetFieldShort(Me(dt760_288.CalcoloColumn), dt760_288.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value is compared as text against "0|1", so only 0 and 1 pass; for example,
                ' 2 becomes "2", is not found, shows the message, and leaves the stored value
                ' unchanged.
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_288", Value.ToString))
                Else
                    SetField(Me(dt760_288.CalcoloColumn), Value, dt760_288.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_Imp() As String
            Get
                Return GetFieldString(Me(dt760_288.S_ImpColumn), dt760_288.S_ImpColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.S_ImpColumn), Value, dt760_288.S_ImpColumn.ColumnName)
            End Set
        End Property

        Public Property S_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_288.S_CodFisColumn), dt760_288.S_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.S_CodFisColumn), Value, dt760_288.S_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property S_NumRata() As Short
            Get
                ' S_NumRata has no allowed-value check, unlike S_Rata, so any Short is passed to
                ' SetField.
                Return GetFieldShort(Me(dt760_288.S_NumRataColumn), dt760_288.S_NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_288.S_NumRataColumn), Value, dt760_288.S_NumRataColumn.ColumnName)
            End Set
        End Property

        Public Property S_Rata() As Short
            Get
                Return GetFieldShort(Me(dt760_288.S_RataColumn), dt760_288.S_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check with three allowed values: 0, 1 and 2 are stored, while 3 shows the
                ' message and leaves the field unchanged.
                If "0|1|2".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Rata della tabella 760_288", Value.ToString))
                Else
                    SetField(Me(dt760_288.S_RataColumn), Value, dt760_288.S_RataColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S_Cre() As Long
            Get
                ' The plain property always passes False as the third argument; the overload below
                ' lets callers choose it.
                Return GetFieldlong(Me(dt760_288.S_CreColumn), dt760_288.S_CreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_288.S_CreColumn), Value, dt760_288.S_CreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag to GetFieldlong; it shares its name
        ''' with the settable property and differs only by the parameter.
        ''' </summary>
        Public ReadOnly Property S_Cre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_288.S_CreColumn), dt760_288.S_CreColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S_Quota() As Long
            Get
                ' Same pattern as S_Cre: the default read passes False to the helper.
                Return GetFieldlong(Me(dt760_288.S_QuotaColumn), dt760_288.S_QuotaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_288.S_QuotaColumn), Value, dt760_288.S_QuotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that forwards the caller's flag, as for S_Cre.
        ''' </summary>
        Public ReadOnly Property S_Quota(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_288.S_QuotaColumn), dt760_288.S_QuotaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Sys_NumArc() As String
            Get
                ' Part of the primary key together with Sys_Identity, so changing it on an
                ' attached row can cause a key violation.
                Return GetFieldString(Me(dt760_288.Sys_NumArcColumn), dt760_288.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_288.Sys_NumArcColumn), Value, dt760_288.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' Usually assigned by the table's auto-increment; setting it explicitly on an
                ' attached row can cause a duplicate if another row has the same other four key
                ' values.
                Return GetFieldInt(Me(dt760_288.Sys_IdentityColumn), dt760_288.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_288.Sys_IdentityColumn), Value, dt760_288.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Int32
            Get
                ' The column does not allow nulls, so this value must be set before the row is
                ' added to the table.
                Return GetFieldInt(Me(dt760_288.Sys_NumDicColumn), dt760_288.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_288.Sys_NumDicColumn), Value, dt760_288.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
