' Defines a typed ADO.NET DataSet that holds one table named 760_294, together with its typed
' table class and typed row class. The set's default constructor builds the table and columns from
' code through InitClass. The serialization constructor instead rebuilds the table from the stored
' XML schema, then calls InitVars to point the cached table and column fields at the objects that
' now exist. The table class defines the columns, their length limits and a five-column primary
' key that FindByKey searches, and it creates typed rows through NewRowFromBuilder. The row class
' reads and writes each column through DataRowBase helpers, and its Rata, Calcolo and Provenienza
' setters accept only a fixed set of small integers.
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
''' Serializable lets runtime serialization rebuild the set through the protected constructor below.
''' DebuggerStepThrough makes the debugger step over this code instead of into it.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_294
    Inherits DataSetBase
''' <summary>Initializes a new instance of the <see cref="ds760_294"/> class.</summary>
    Public Sub New()
        MyBase.New()
        ' Runs after the base constructor so that the Tables collection already exists when the
        ' typed table is added to it.
        InitClass()
    End Sub

''' <summary>Initializes a new instance of the <see cref="ds760_294"/> class with serialization info and context.</summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws SerializationException when the entry is absent. The
        ' Else branch is therefore reached only when an XmlSchema entry exists and holds Nothing.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is read into a throwaway DataSet so that its table definition can be
            ' looked up by name before anything is added to this set.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If Not (ds.Tables("760_294") Is Nothing) Then
                ' This constructor skips InitClass, so the typed table starts with no columns.
                ' Adding it before the Merge lets Merge match it by table name and fill this typed
                ' instance, instead of creating a plain DataTable.
                Me.Tables.Add(New _760_294DataTable(ds.Tables("760_294")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' False keeps existing changes and row states. MissingSchemaAction.Add brings in the
            ' columns, because the typed table built from the schema has none of bridator own yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The columns exist only after the Merge, so binding the fields any earlier would
            ' leave every one of them Nothing.
            Me.InitVars()
        Else
            ' With no schema, the table and its columns are built from code, exactly as in the
            ' default constructor.
            InitClass()
        End If
        ' Loads the serialized rows into whichever table layout was set up above. Both branches
        ' need that layout in place before rows can be read in.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table field after the Tables collection has been replaced. If no table
    ''' named 760_294 exists, the field stays Nothing and _760_294 returns Nothing. DirectCast
    ''' throws if a table with that name is not the typed class.
    ''' </summary>
    Friend Sub InitVars()
        Me.dt760_294 = DirectCast(MyBase.Tables("760_294"), _760_294DataTable)
        If Not (Me.dt760_294 Is Nothing) Then
            Me.dt760_294.InitVars()
        End If
    End Sub

    Private Sub InitClass()
        MyBase.DataSetName = "ds760_294"
        ' With constraints enforced, the unique constraint on the five key columns is checked as
        ' rows are added or their key values change.
        MyBase.EnforceConstraints = True
        Me.dt760_294 = New _760_294DataTable()
        MyBase.Tables.Add(Me.dt760_294)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the component model not to persist the Tables collection. The
        ' typed constructors recreate it themselves.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds the first table whose runtime type is exactly objtype, and returns Nothing when no
    ''' table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objdatatable As DataTable
        For Each objdatatable In Me.Tables
            ' The Is test compares exact types, not inheritance. For example, passing
            ' GetType(DataTableBase) matches nothing, because the table's runtime type is
            ' _760_294DataTable. A matching type that does not derive from DataTableBase makes the
            ' CType below throw.
            If objdatatable.GetType() Is objtype Then
                Return CType(objdatatable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, so it reflects the last InitClass or InitVars call. It is Nothing
    ''' when a deserialized schema had no 760_294 table.
    ''' </summary>
    Public ReadOnly Property _760_294() As _760_294DataTable
        Get
            Return Me.dt760_294
        End Get
    End Property
    Private dt760_294 As _760_294DataTable

    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_294 = CType(MyBase.Clone, ds760_294)
        ' The base Clone puts copied tables into the new set, so the clone's field has to be
        ' rebound to the table that is actually in its Tables collection.
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Implementing IEnumerable lets For Each run directly over the table. Each item comes back as
    ''' Object and holds a row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_294DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the table's columns so that row accessors avoid name lookups.
        ''' InitClass fills them when it creates the columns, and InitVars refills them from an
        ''' existing Columns collection.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcParIva As DataColumn
        Private dcCodFis As DataColumn
        Private dcBar As DataColumn
        Private dcRata As DataColumn
        Private dcNumRata As DataColumn
        Private dcTotCre As DataColumn
        Private dcQuoAnn As DataColumn
        Private dcCalcolo As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        Friend Sub New()
            MyBase.New("760_294")
            Me.InitClass()
            ' These base properties are set after InitClass, and their effect lies in
            ' DataTableBase. The schema-based constructor below sets the same values.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        Friend Sub New(ByVal table As DataTable)
            ' Creates no columns. They arrive later through the DataSet Merge, and InitVars must
            ' then be called to fill the column fields.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub


        ''' <summary>
        ''' The DataColumnCollection indexer returns Nothing for an unknown name. Any column missing
        ''' from the schema leaves bridator field Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadreDic = Me.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            Me.dcParIva = Me.Columns("ParIva")
            Me.dcCodFis = Me.Columns("CodFis")
            Me.dcBar = Me.Columns("Bar")
            Me.dcRata = Me.Columns("Rata")
            Me.dcNumRata = Me.Columns("NumRata")
            Me.dcTotCre = Me.Columns("TotCre")
            Me.dcQuoAnn = Me.Columns("QuoAnn")
            Me.dcCalcolo = Me.Columns("Calcolo")
            Me.dcProvenienza = Me.Columns("Provenienza")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub


        Private Sub InitClass()
            ' DataColumn rejects a string longer than MaxLength with an ArgumentException. For
            ' example, FLAG accepts "A" but not "AB", and CodFis accepts at most 16 characters.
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
            ' The PK extended property is metadata carried with the column and is not enforced by
            ' ADO.NET. It is set on three columns only, while the enforced key below spans five.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", (True))
            Me.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 3
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", (True))
            Me.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", (True))
            Me.Columns.Add(Me.dcChiaveCustom)
            Me.dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            Me.Columns.Add(Me.dcParIva)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            Me.Columns.Add(Me.dcCodFis)
            Me.dcBar = New DataColumn("Bar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcBar.MaxLength = 1
            Me.Columns.Add(Me.dcBar)
            ' Int16 columns have no MaxLength. Their range is -32768 to 32767, and the row setters
            ' further limit Rata, Calcolo and Provenienza.
            Me.dcRata = New DataColumn("Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcRata)
            Me.dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcNumRata)
            Me.dcTotCre = New DataColumn("TotCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcTotCre)
            Me.dcQuoAnn = New DataColumn("QuoAnn", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoAnn)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcCalcolo)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcProvenienza)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' In a fresh table, rows created with NewRow receive 1, 2, 3 and so on. This keeps the
            ' key unique even when the other four key columns repeat.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Rows.Add throws NoNullAllowedException if Sys_NumDic has not been set, so callers
            ' must assign it before adding a row.
            Me.dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes these five columns the table's PrimaryKey in this order, which
            ' also makes them non-nullable. FindByKey depends on this key, and adding a second row
            ' with the same five values throws ConstraintException.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_294", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Each column accessor returns the cached field. It is Nothing if InitVars found no column
        ''' with that name.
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

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property BarColumn() As DataColumn
            Get
                Return Me.dcBar
            End Get
        End Property

        Public ReadOnly Property RataColumn() As DataColumn
            Get
                Return Me.dcRata
            End Get
        End Property

        Public ReadOnly Property NumRataColumn() As DataColumn
            Get
                Return Me.dcNumRata
            End Get
        End Property

        Public ReadOnly Property TotCreColumn() As DataColumn
            Get
                Return Me.dcTotCre
            End Get
        End Property

        Public ReadOnly Property QuoAnnColumn() As DataColumn
            Get
                Return Me.dcQuoAnn
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return Me.dcProvenienza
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
                ' Counts every row in the collection, including rows marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_294Row
            Get
                ' Valid indexes run from 0 to Count - 1. The cast holds because NewRowFromBuilder
                ' makes every row of this table a _760_294Row.
                Return CType(Me.Rows(index), _760_294Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            ' The field rebinding by InitVars is needed so the clone's column fields refer to bridator
            ' own columns.
            Dim cln As _760_294DataTable = CType(MyBase.Clone, _760_294DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_294Row() As _760_294Row
            ' The new row is detached and already holds its Sys_Identity value. Its key columns
            ' and Sys_NumDic must be filled before Add_760_294Row.
            Return CType(Me.NewRow, _760_294Row)
        End Function

        Public Sub Remove_760_294Row(ByVal row As _760_294Row)
            ' Rows.Remove takes the row out of the collection instead of marking it Deleted, so
            ' the table no longer holds the row.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_294Row(ByVal row As _760_294Row)
            ' Adding the row checks the non-null columns, MaxLength and the unique key. Any
            ' violation throws and leaves the row detached.
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the live Rows collection, so adding or removing rows during the loop
            ' invalidates the enumerator.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
            ' NewRow goes through this override, which is how New_760_294Row and Item can safely
            ' cast to the typed row.
            Return New _760_294Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_294Row)
        End Function

        ''' <summary>
        ''' The values must follow the constraint's column order. For example, FindByKey("A", "B",
        ''' "C", "D", 1) searches with exactly that tuple, and the method returns Nothing when no
        ''' row has that key.
        ''' </summary>
        Public Overloads Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_294Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_294Row)
        End Function
    End Class
    ''' <summary>
    ''' Each typed property resolves its column through the table's property on every access, so it
    ''' uses whatever InitVars last bound.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_294Row
        Inherits DataRowBase
        Private dt760_294 As _760_294DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' A row's table is fixed by the builder, so caching the cast here stays valid for the
            ' row's lifetime.
            Me.dt760_294 = CType(Me.Table, _760_294DataTable)
        End Sub

        Public Property FLAG() As System.String
            Get
                ' Hands the current cell value and the column name to the DataRowBase helper,
                ' which produces the returned string.
                Return Me.GetFieldString(Me.Item(Me.dt760_294.FLAGColumn), Me.dt760_294.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Writes through the DataRowBase helper. The column's MaxLength still applies to
                ' the stored value.
                Me.SetField(Me.Item(Me.dt760_294.FLAGColumn), value, Me.dt760_294.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.DatVarColumn), Me.dt760_294.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.DatVarColumn), value, Me.dt760_294.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.OraVarColumn), Me.dt760_294.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.OraVarColumn), value, Me.dt760_294.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.FlagEditColumn), Me.dt760_294.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.FlagEditColumn), value, Me.dt760_294.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.ChiavePadreDicColumn), Me.dt760_294.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.ChiavePadreDicColumn), value, Me.dt760_294.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.ChiavePadreCustomColumn), Me.dt760_294.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.ChiavePadreCustomColumn), value, Me.dt760_294.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.ChiaveCustomColumn), Me.dt760_294.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.ChiaveCustomColumn), value, Me.dt760_294.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.ParIvaColumn), Me.dt760_294.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.ParIvaColumn), value, Me.dt760_294.ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.CodFisColumn), Me.dt760_294.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.CodFisColumn), value, Me.dt760_294.CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property Bar() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.BarColumn), Me.dt760_294.BarColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                Me.SetField(Me.Item(Me.dt760_294.BarColumn), value, Me.dt760_294.BarColumn.ColumnName)
            End Set
        End Property

        Public Property Rata() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_294.RataColumn), Me.dt760_294.RataColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' This is a substring test on the text form of value. Only 0, 1 and 2 pass: 3
                ' gives "3", which is not found, and -1 or 12 are not substrings either.
                If "0|1|2".Contains(value.ToString) Then
                    Me.SetField(Me.Item(Me.dt760_294.RataColumn), value, Me.dt760_294.RataColumn.ColumnName)
                Else
                    ' A rejected value leaves the cell unchanged and throws nothing, so the caller
                    ' learns of the rejection only through the dialog.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rata della tabella 760_294", value.ToString))
                End If
            End Set
        End Property

        Public Property NumRata() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_294.NumRataColumn), Me.dt760_294.NumRataColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                Me.SetField(Me.Item(Me.dt760_294.NumRataColumn), value, Me.dt760_294.NumRataColumn.ColumnName)
            End Set
        End Property

        Public Property TotCre() As System.Int64
            Get
                ' The parameterless form always passes False as the last helper argument. The
                ' overload below lets the caller choose that flag.
                Return Me.GetFieldlong(Me.Item(Me.dt760_294.TotCreColumn), Me.dt760_294.TotCreColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_294.TotCreColumn), value, Me.dt760_294.TotCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCre(ByVal bolNegative As System.Boolean) As System.Int64
            Get
                ' Reads the same column as the settable TotCre, but passes the caller's
                ' bolNegative flag through to GetFieldlong.
                Return Me.GetFieldlong(Me.Item(Me.dt760_294.TotCreColumn), Me.dt760_294.TotCreColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public ReadOnly Property QuoAnn(ByVal bolNegative As System.Boolean) As System.Int64

            Get
                ' Works like the TotCre overload, passing the caller's flag to GetFieldlong for
                ' QuoAnn.
                Return Me.GetFieldlong(Me.Item(Me.dt760_294.QuoAnnColumn), Me.dt760_294.QuoAnnColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property QuoAnn() As System.Int64
            Get

                Return Me.GetFieldlong(Me.Item(Me.dt760_294.QuoAnnColumn), Me.dt760_294.QuoAnnColumn.ColumnName, False)

            End Get
            Set(ByVal value As System.Int64)
                Me.SetField(Me.Item(Me.dt760_294.QuoAnnColumn), value, Me.dt760_294.QuoAnnColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_294.CalcoloColumn), Me.dt760_294.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' The allowed list is shorter here: only 0 and 1 pass, and 2 is rejected with the
                ' message.
                If "0|1".Contains(value.ToString) Then
                    Me.SetField(Me.Item(Me.dt760_294.CalcoloColumn), value, Me.dt760_294.CalcoloColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_294", value.ToString))
                End If
            End Set
        End Property

        Public Property Provenienza() As System.Int16
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_294.ProvenienzaColumn), Me.dt760_294.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                ' Uses the same rule as Rata, accepting 0, 1 or 2 and showing the message for
                ' anything else.
                If "0|1|2".Contains(value.ToString) Then
                    Me.SetField(Me.Item(Me.dt760_294.ProvenienzaColumn), value, Me.dt760_294.ProvenienzaColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_294", value.ToString))
                End If
            End Set
        End Property

        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_294.Sys_NumArcColumn), Me.dt760_294.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                ' Sys_NumArc is one of the five key columns, so changing it on an added row is
                ' checked against the unique constraint.
                Me.SetField(Me.Item(Me.dt760_294.Sys_NumArcColumn), value, Me.dt760_294.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As System.Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_294.Sys_IdentityColumn), Me.dt760_294.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' Assigning Sys_Identity overrides the autoincremented value. The new value must
                ' keep the five-column key unique.
                Me.SetField(Me.Item(Me.dt760_294.Sys_IdentityColumn), value, Me.dt760_294.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As System.Int32
            Get
                Return Me.GetFieldInt(Me.Item(Me.dt760_294.Sys_NumDicColumn), Me.dt760_294.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int32)
                ' The column does not allow DBNull, so a row is valid for Add_760_294Row only once
                ' this value has been set.
                Me.SetField(Me.Item(Me.dt760_294.Sys_NumDicColumn), value, Me.dt760_294.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
