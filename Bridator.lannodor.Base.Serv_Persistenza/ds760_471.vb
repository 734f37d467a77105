' Builds a typed ADO.NET dataset with one table named 760_471, plus a typed row class whose
' properties read and write each of the table's eighteen columns through helpers inherited from
' the base row class. The dataset caches its table in a field, the table caches each column in a
' field, and each row caches its owning table, so a property access goes from row to table to
' column object. These caches are filled either by InitClass, which creates the schema in code, or
' by InitVars, which looks existing tables and columns up by name. Deserialization rebuilds the
' schema from a serialized XML schema before loading the rows. Cloning rebinds the caches with
' InitVars so the copies address their own objects.
Imports System.Runtime.Serialization
Imports System.Xml

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and the nested classes that also
''' carry it, so breakpoints inside them are needed to stop here.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> Public Class ds760_471
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table; it stays Nothing if a deserialized schema had no
    ''' table named 760_471.
    ''' </summary>
    Private dt760_471 As _760_471DataTable

    ''' <summary>
    ''' Builds the whole schema in code, with no deserialized input.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema first and only then loads the serialized
    ''' data, because the rows can only be read into columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        ' SerializationInfo.GetValue throws a SerializationException when no XmlSchema entry
        ' exists, so the Nothing test below only covers an entry that is present but holds no
        ' string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        If Not strSchema Is Nothing Then
            Dim ds As DataSet = New DataSet()
            ' A scratch dataset reads only the schema, so it has tables and columns but no rows.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            If Not ds.Tables("760_471") Is Nothing Then
                ' The typed table takes only the name from the scratch table; its columns are
                ' added by the Merge below.
                Tables.Add(New _760_471DataTable(ds.Tables("760_471")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, every column in the scratch schema that the typed
            ' table lacks is added to it, which gives the table its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after Merge: before it the typed table has no columns, and
            ' every cached column field would be Nothing.
            InitVars()
        Else
            ' With no schema string, the table is built in code exactly as the parameterless
            ' constructor does.
            InitClass()
        End If
        ' DataSet.GetSerializationData reads the serialized rows into the schema built above.
        Me.GetSerializationData(info, context)
    End Sub
    ''' <summary>
    ''' Rebinds the cached table field by name, then asks the table to rebind its column fields,
    ''' after the schema came from somewhere other than InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' CType throws an InvalidCastException if a table named 760_471 exists but is not of the
        ' typed table class; a missing table gives Nothing, and the typed property then returns
        ' Nothing.
        dt760_471 = CType(Me.Tables("760_471"), _760_471DataTable)
        If Not dt760_471 Is Nothing Then
            dt760_471.InitVars()
        End If

    End Sub


    ''' <summary>
    ''' Creates the schema in code; it is used both by the parameterless constructor and by
    ''' deserialization when no schema string exists.
    ''' </summary>
    Private Sub InitClass()

        Me.DataSetName = "ds760_471"
        ' With constraints enforced, adding a row that repeats the table's five-column key is
        ' rejected at once instead of when constraints are next switched on.
        Me.EnforceConstraints = True

        dt760_471 = New _760_471DataTable()
        Me.Tables.Add(dt760_471)
    End Sub


    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted by the designer
    ''' serialization pattern, since the constructors rebuild the table themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are not persisted either; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean

        Return False

    End Function


    ''' <summary>
    ''' Scans the tables for one whose run-time type is exactly objtype; passing
    ''' GetType(_760_471DataTable) returns the table, but passing its base type returns Nothing,
    ''' because Is compares exact types and does not match derived classes.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        For Each objTab As DataTable In Me.Tables

            If objTab.GetType Is objtype Then _
                Return CType(objTab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)

        Next

        ' Reached when no table matches, including when the dataset holds no tables.
        Return Nothing

    End Function


    ''' <summary>
    ''' Returns the cached field, so it is Nothing until InitClass or InitVars has bound it.
    ''' </summary>
    Public ReadOnly Property _760_471() As _760_471DataTable
        Get
            Return dt760_471
        End Get
    End Property


    Public Overrides Function Clone() As System.Data.DataSet
        ' The copy holds bridator own table, so the cached field must be rebound to it. Otherwise the
        ' copy's typed property would stay unset.
        Dim cln As ds760_471 = CType(MyBase.Clone, ds760_471)

        cln.InitVars()
        Return cln

    End Function


    ''' <summary>
    ''' Typed table holding the schema of 760_471; it owns the column objects that every row
    ''' property reads through.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_471DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Column fields, bound either by InitClass, which creates them, or by InitVars, which
        ''' finds them by name.
        ''' </summary>
        Private dcFLAG, dcDatVar, dcOraVar, dcFlagEdit, dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcAnno As DataColumn
        Private dcTipo, dcTotaleSpesa, dcSpesaSost, dcDetrazione, dcNumRata, dcImpRata, dcCalcolo As DataColumn
        Private dcSys_NumArc, dcSys_Identity, dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Used when the schema is built in code: it creates the columns and key here.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_471")
            InitClass()
            ' These five base-class settings are repeated in the other constructor, so the two
            ' must be changed together to keep tables built either way alike.
            Me.NomeDatabase = "BNSTUDIO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by deserialization: it copies only the name of the given table, and no columns; the
        ''' caller must merge the schema in and then call InitVars.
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
        ''' Columns are looked up by name. A name missing from the table leaves bridator field Nothing,
        ''' and the matching typed property then fails when used.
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
            dcTotaleSpesa = Columns("TotaleSpesa")
            dcSpesaSost = Columns("SpesaSost")
            dcDetrazione = Columns("Detrazione")
            dcNumRata = Columns("NumRata")
            dcImpRata = Columns("ImpRata")
            dcCalcolo = Columns("Calcolo")
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the eighteen columns in a fixed order, which fixes their ordinal positions, then
        ''' adds the unique key.
        ''' </summary>
        Private Sub InitClass()

            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced on string columns: setting a longer string throws an
            ' ArgumentException, so FLAG takes at most one character.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds up to 6 characters; assigning "1234567" fails while "123456" is
            ' accepted.
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The PK entry is only a marker in ExtendedProperties and enforces nothing by itself;
            ' ChiavePadreDic, ChiavePadreCustom and ChiaveCustom carry it, while Sys_NumArc and
            ' Sys_Identity sit in the unique key below without it.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            Columns.Add(dcAnno)

            ' The column accepts any Int16; the 0 to 3 limit exists only in the row's Tipo setter,
            ' so writing through the column indexer directly skips it.
            dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTipo)

            ' Money amounts are stored as Int64; each has a plain getter and an overload that
            ' takes a Boolean flag.
            dcTotaleSpesa = New DataColumn("TotaleSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcTotaleSpesa)

            dcSpesaSost = New DataColumn("SpesaSost", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSpesaSost)

            dcDetrazione = New DataColumn("Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcDetrazione)

            dcNumRata = New DataColumn("NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcNumRata)

            dcImpRata = New DataColumn("ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcImpRata)

            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcCalcolo)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull False together with AutoIncrement means the table always supplies a
            ' value when none is set.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, the first row added gets 1, the second 2, and so on.
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no auto value and no default, so a row left at DBNull there throws a
            ' NoNullAllowedException when it is added.
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the primary key over five columns, in this
            ' order. Rows.Find in FindByKey needs the key and must get bridator values in the same
            ' order. A duplicate five-part key on add throws a ConstraintException.
            Me.Constraints.Add(New Data.UniqueConstraint("Uqc760_471", New Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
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

        Public ReadOnly Property TotaleSpesaColumn() As DataColumn
            Get
                Return dcTotaleSpesa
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
        ''' Counts all rows in the collection, including rows marked deleted but not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the position; an index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_471Row
            Get
                Return CType(Rows(index), _760_471Row)
            End Get
        End Property


        ''' <summary>
        ''' Rebinds the column fields by name to the copy's own columns, so the copy's typed column
        ''' properties point at its columns and not the source table's.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable

            Dim cln As _760_471DataTable = CType(MyBase.Clone, _760_471DataTable)

            cln.InitVars()

            Return cln

        End Function


        ''' <summary>
        ''' The new row is detached and its columns hold their defaults; it belongs to the table
        ''' only after Add_760_471Row.
        ''' </summary>
        Public Function New_760_471Row() As _760_471Row
            Return CType(NewRow, _760_471Row)
        End Function

        ''' <summary>
        ''' DataRowCollection.Remove takes the row out entirely rather than marking it Deleted, so
        ''' no deleted row is left for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_471Row(ByVal row As _760_471Row)
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the constraints: a repeated key or a Sys_NumDic left at DBNull makes the
        ''' add fail, and the row stays detached.
        ''' </summary>
        Public Sub Add_760_471Row(ByVal row As _760_471Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so For Each over the table yields the typed rows.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overriding this makes NewRow build typed rows; without it the CType in New_760_471Row
        ''' would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_471Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row class to use when it creates row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_471Row)
        End Function


        ''' <summary>
        ''' The values must follow the key column order; for example FindByKey("A", "B", "C", "001",
        ''' 5) matches only a row holding exactly those five values, and a missing row gives
        ''' Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_471Row

            ' Rows.Find works here only because the unique constraint was made the primary key; a
            ' table without a primary key makes Find throw.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_471Row)

        End Function

    End Class

    ''' <summary>
    ''' Typed row: each property reaches its column through the cached table, and the base helpers
    ''' do the reads and writes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Public Class _760_471Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached owning table; the properties rely on it being a _760_471DataTable, which
        ''' NewRowFromBuilder ensures.
        ''' </summary>
        Private dt760_471 As _760_471DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once, because every property reaches bridator column through
            ' it.
            dt760_471 = CType(Table, _760_471DataTable)
        End Sub


        ''' <summary>FLAG  - Flag record cancellato/non cancellato 
        ''' </summary> 
        Public Property FLAG() As String
            Get
                ' Indexing by the DataColumn object skips a name lookup; the column name is also
                ' passed on to the base helper along with the value.
                Return GetFieldString(Me(dt760_471.FLAGColumn), dt760_471.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column's MaxLength of 1 still applies to whatever the base helper stores.
                SetField(Of String)(Me(dt760_471.FLAGColumn), Value, dt760_471.FLAGColumn.ColumnName)
            End Set
        End Property


        ''' <summary>DatVar  - Ultima data di variazione 
        ''' </summary> 
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_471.DatVarColumn), dt760_471.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.DatVarColumn), Value, dt760_471.DatVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>OraVar  - Ultima ora di variazione 
        ''' </summary> 
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_471.OraVarColumn), dt760_471.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.OraVarColumn), Value, dt760_471.OraVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>FlagEdit  - Flag di visibilità 
        ''' </summary> 
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_471.FlagEditColumn), dt760_471.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.FlagEditColumn), Value, dt760_471.FlagEditColumn.ColumnName)
            End Set
        End Property


        ''' <summary>ChiavePadreDic  - Modello 760 (Papà) 
        ''' </summary> 
        Public Property ChiavePadreDic() As String
            Get
                Return GetFieldString(Me(dt760_471.ChiavePadreDicColumn), dt760_471.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.ChiavePadreDicColumn), Value, dt760_471.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property


        ''' <summary>ChiavePadreCustom  - Modello 760 (Ramo) 
        ''' </summary> 
        Public Property ChiavePadreCustom() As String
            Get
                Return GetFieldString(Me(dt760_471.ChiavePadreCustomColumn), dt760_471.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.ChiavePadreCustomColumn), Value, dt760_471.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property


        ''' <summary>ChiaveCustom  - Sezione III   -  Sezione II  
        ''' </summary> 
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_471.ChiaveCustomColumn), dt760_471.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.ChiaveCustomColumn), Value, dt760_471.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        ''' <summary>Anno  - Anno 
        ''' </summary> 
        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dt760_471.AnnoColumn), dt760_471.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_471.AnnoColumn), Value, dt760_471.AnnoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>Tipo  - Tipo 
        ''' </summary> 
        Public Property Tipo() As Short
            Get
                Return GetFieldShort(Me(dt760_471.TipoColumn), dt760_471.TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only the text of the value is tested against the list: 2 gives "2", which is in
                ' it and is stored, while 5 gives "5", which is not; multi-digit and negative
                ' values such as 12 or -1 never match.
                If Not "0|1|2|3".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_471", Value.ToString))
                    ' A rejected value shows a message box and leaves the stored value unchanged,
                    ' and no exception reaches the caller.
                    Exit Property
                End If
                SetField(Of Short)(Me(dt760_471.TipoColumn), Value, dt760_471.TipoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>TotaleSpesa  - Totale della spesa 
        ''' </summary> 
        Public Property TotaleSpesa() As Long
            Get
                ' The plain getter always passes False as the last argument; the overload below
                ' lets the caller choose it.
                Return GetFieldlong(Me(dt760_471.TotaleSpesaColumn), dt760_471.TotaleSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_471.TotaleSpesaColumn), Value, dt760_471.TotaleSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of TotaleSpesa that passes the caller's bolNegative on to the same
        ''' base helper.
        ''' </summary>
        Public ReadOnly Property TotaleSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_471.TotaleSpesaColumn), dt760_471.TotaleSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>SpesaSost  - Totale della spesa sostenuta per l’anno 
        ''' </summary> 
        Public Property SpesaSost() As Long
            Get
                Return GetFieldlong(Me(dt760_471.SpesaSostColumn), dt760_471.SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_471.SpesaSostColumn), Value, dt760_471.SpesaSostColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read-only overload pattern as TotaleSpesa, over the SpesaSost column.
        ''' </summary>
        Public ReadOnly Property SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_471.SpesaSostColumn), dt760_471.SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>Detrazione  - Detrazione 
        ''' </summary> 
        Public Property Detrazione() As Long
            Get
                Return GetFieldlong(Me(dt760_471.DetrazioneColumn), dt760_471.DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_471.DetrazioneColumn), Value, dt760_471.DetrazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read-only overload pattern, over the Detrazione column.
        ''' </summary>
        Public ReadOnly Property Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_471.DetrazioneColumn), dt760_471.DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>NumRata  - Num.rata 
        ''' </summary> 
        Public Property NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_471.NumRataColumn), dt760_471.NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' NumRata has no allowed-value list, so any Short is stored.
                SetField(Of Short)(Me(dt760_471.NumRataColumn), Value, dt760_471.NumRataColumn.ColumnName)
            End Set
        End Property


        ''' <summary>ImpRata  - [R]  Importo rata 
        ''' </summary> 
        Public Property ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_471.ImpRataColumn), dt760_471.ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_471.ImpRataColumn), Value, dt760_471.ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same read-only overload pattern, over the ImpRata column.
        ''' </summary>
        Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_471.ImpRataColumn), dt760_471.ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>Calcolo  - [R]  Calcolo 
        ''' </summary> 
        Public Property Calcolo() As Short
            Get
                Return GetFieldShort(Me(dt760_471.CalcoloColumn), dt760_471.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0 and 1 are accepted here; for example 1 is stored, while 2 shows the
                ' message and is dropped.
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_471", Value.ToString))
                    Exit Property
                End If
                SetField(Of Short)(Me(dt760_471.CalcoloColumn), Value, dt760_471.CalcoloColumn.ColumnName)
            End Set
        End Property


        ''' <summary>Sys_NumArc  - Numero archivio 
        ''' </summary> 
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_471.Sys_NumArcColumn), dt760_471.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Sys_NumArc is the fourth key column; its MaxLength of 3 limits it to three
                ' characters.
                SetField(Of String)(Me(dt760_471.Sys_NumArcColumn), Value, dt760_471.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>Sys_Identity  - Identity di sistema 
        ''' </summary> 
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_471.Sys_IdentityColumn), dt760_471.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Setting Sys_Identity overrides the auto-increment value; since it is the fifth
                ' key column, a value that repeats another row's full key is rejected by the
                ' unique constraint.
                SetField(Of Integer)(Me(dt760_471.Sys_IdentityColumn), Value, dt760_471.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>Sys_NumDic  - Numero dizionario 
        ''' </summary> 
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_471.Sys_NumDicColumn), dt760_471.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' This value must be set before the row is added, because the column does not
                ' allow DBNull and has no auto value.
                SetField(Of Integer)(Me(dt760_471.Sys_NumDicColumn), Value, dt760_471.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
