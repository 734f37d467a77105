' A typed DataSet that holds one table named "760_162", with a typed table class and a typed row
' class built on the framework's DataSetBase, DataTableBase and DataRowBase types. The dataset
' creates its table or rebuilds it from a serialized schema. The table defines the columns and a
' five-column primary key and hands out typed rows. Each row reads and writes its cells through
' the column fields of its owning table. Those column fields, and the dataset's own table field,
' are cached references that InitVars must rebind whenever the table comes from an outside schema
' or a clone.
Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_162
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
     ''' <summary>
     ''' Cached reference to the dataset's single typed table. InitClass sets it during normal
     ''' construction, InitVars sets it after deserialization or cloning, and the _760_162 property
     ''' returns it.
     ''' </summary>
     Private dt760_162 As _760_162DataTable

         ''' <summary>
         ''' Parameterless constructor for ordinary creation; the result is one empty table with 27
         ''' columns and its key.
         ''' </summary>
         Public Sub New()
            MyBase.New
            ' This builds the table and bridator columns, so a new instance is ready to take rows.
            InitClass
        End Sub

    '''<summary>
    '''Consente di instanziare un dataset
    '''from the serialized version of the dataset.
    '''</summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Deserialization path: the base is built empty, and then either the serialized schema or
        ' the default structure supplies the table before any row data is read.
        MyBase.New()

        ' recupera la stringa dello schema
        Dim strSchema As String = ""
        ' GetValue throws a SerializationException when the info has no "XmlSchema" entry, so this
        ' constructor only accepts payloads written with that key. The returned Object is assigned
        ' straight to the String.
        strSchema = info.GetValue("XmlSchema", GetType(System.String))

        ' A Nothing schema falls back to InitClass, which gives the same empty 27-column table
        ' that a new instance has.
        If Not (strSchema Is Nothing) Then

            ' crea un dataset appoggio
            Dim dsSupp As DataSet = New DataSet()

            ' assegna lo schema al dataset appoggio
            dsSupp.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' assegna le tabelle
            If Not dsSupp.Tables("760_162") Is Nothing Then Me.Tables.Add(New _760_162DataTable(dsSupp.Tables("760_162")))

            ' assegna il DataSetName
            Me.DataSetName = dsSupp.DataSetName

            ' Constraint enforcement is taken from the serialized schema here, not forced on as
            ' InitClass does.
            Me.EnforceConstraints = dsSupp.EnforceConstraints
            ' The support dataset holds schema but no rows, so this Merge carries structure only.
            ' MissingSchemaAction.Add puts the schema's columns and constraints into the typed
            ' table added above, which the table-copying constructor left without columns. If the
            ' schema has no "760_162" table, no typed table was added, and Merge brings in
            ' whatever tables the schema defines as plain DataTables.
            Me.Merge(dsSupp, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after the merge. Before it, the typed table has no columns, and
            ' every column field would be looked up as Nothing.
            InitVars()
        Else
            InitClass()
        End If
        ' Row data is handed to the inherited GetSerializationData last, once the table and its
        ' columns exist to receive it.
        MyBase.GetSerializationData(info, context)

    End Sub


    '''<summary>
    '''Usata da Clone()
    '''</summary>
    Friend Sub InitVars()

        ' CType yields Nothing when no table named "760_162" exists, and then the typed property
        ' returns Nothing. If a table with that name is a plain DataTable, the cast throws
        ' InvalidCastException.
        dt760_162 = CType(MyBase.Tables("760_162"), _760_162DataTable)
        If (Not dt760_162 Is Nothing) Then
            ' Rebinds the table's column fields to the columns it actually holds; every typed row
            ' accessor depends on them.
            dt760_162.InitVars()
        End If

    End Sub


    ''' <summary>
    ''' Builds the default structure: sets the name and constraint enforcement, then creates the
    ''' typed table, whose own constructor adds the columns and key, and registers it in Tables.
    ''' </summary>
    Private Sub InitClass()

        MyBase.DataSetName = "ds760_162"
        ' With enforcement on, the table's unique key is checked whenever rows are added or their
        ' key cells change.
        MyBase.EnforceConstraints = True

        dt760_162 = New _760_162DataTable()
        MyBase.Tables.Add(dt760_162)

    End Sub

    ''' <summary>
    ''' Returning False keeps design-time serialization from writing the Tables collection, so the
    ''' table is always recreated by the constructors.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The same applies to Relations; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

   
    ''' <summary>
    ''' Finds a table by its exact runtime type. Type.Equals matches only that class, never a
    ''' subclass. For example, GetType(ds760_162._760_162DataTable) returns the typed table when it
    ''' is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        ' ricerca nelle tabelle del dataset
        Dim dt As DataTable
        ' Tables are scanned in collection order, so the first table of the given type is the one
        ' returned.
        For Each dt In Tables
            ' ricerca per tipo ed inconstro
            If (dt.GetType.Equals(objtype)) Then
                ' DirectCast throws InvalidCastException when objtype names a table class that
                ' does not derive from DataTableBase.
                Return DirectCast(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next

        ' No match, including an empty Tables collection, gives Nothing.
        Return Nothing

    End Function


    '''<summary>
    '''Represents the strongly named .NET DataTable.
    '''</summary>
    Public ReadOnly Property _760_162() As _760_162DataTable
        Get
            ' Returns the cached field rather than a fresh lookup in Tables, so it is current only
            ' after InitClass or InitVars has run.
            Return dt760_162
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure without rows. InitVars then reassigns the clone's cached
    ''' field from the clone's own Tables collection, so its _760_162 property returns the table
    ''' that collection actually holds.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As ds760_162 = CType(MyBase.Clone, ds760_162)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table that defines the columns, the key and the typed-row plumbing. Its column fields
    ''' are set either by InitClass in the parameterless constructor or by InitVars after the schema
    ''' has been supplied elsewhere.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_162DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, one per column. Every row accessor reads them through the
        ''' matching Column property, so each must be non-Nothing before rows are used.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_M As DataColumn
        Private dcValoreRiv As DataColumn
        Private dcAliquota As DataColumn
        Private dcImpostaDov As DataColumn
        Private dcImpostaVers As DataColumn
        Private dcImpostaDaVers As DataColumn
        Private dcRateizzazione As DataColumn
        Private dcVersCum As DataColumn
        Private dcRataI As DataColumn
        Private dcRataII As DataColumn
        Private dcRataIIInt As DataColumn
        Private dcRataIITot As DataColumn
        Private dcRataIII As DataColumn
        Private dcRataIIIInt As DataColumn
        Private dcRataIIITot As DataColumn
        Private dcGiaVersata As DataColumn
        Private dcTerrPartPoss As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Ordinary constructor: InitClass adds the columns and the key before the base properties
        ''' are set.
        ''' </summary>
        Friend Sub New()
            ' The dataset's InitVars looks the table up by the name "760_162", so both must stay
            ' the same.
            MyBase.New("760_162")
            InitClass()

            ' Both constructors set the same base property values; a change in one must be
            ' repeated in the other.
            MyBase.NomeDatabase = "BNSTUDIO-2023"
			MyBase.YearForDbUnico = "2023"

            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Creates an empty typed table that takes only the name of the given table. It adds no
        ''' columns or key, so the column fields stay Nothing until the columns arrive by a merge
        ''' and InitVars runs, as in the dataset's deserialization constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)

            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "BNSTUDIO-2023"
			MyBase.YearForDbUnico = "2023"

            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "lannodor"

        End Sub

        '''<summary>
        '''Usata da Clone
        '''</summary>
        Friend Sub InitVars()
            ' The collection's name indexer returns Nothing for an absent column. A schema lacking
            ' a column therefore leaves its field Nothing, and that column's row accessors fail
            ' when used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_M = MyBase.Columns("Calc_M")
            dcValoreRiv = MyBase.Columns("ValoreRiv")
            dcAliquota = MyBase.Columns("Aliquota")
            dcImpostaDov = MyBase.Columns("ImpostaDov")
            dcImpostaVers = MyBase.Columns("ImpostaVers")
            dcImpostaDaVers = MyBase.Columns("ImpostaDaVers")
            dcRateizzazione = MyBase.Columns("Rateizzazione")
            dcVersCum = MyBase.Columns("VersCum")
            dcRataI = MyBase.Columns("RataI")
            dcRataII = MyBase.Columns("RataII")
            dcRataIIInt = MyBase.Columns("RataIIInt")
            dcRataIITot = MyBase.Columns("RataIITot")
            dcRataIII = MyBase.Columns("RataIII")
            dcRataIIIInt = MyBase.Columns("RataIIIInt")
            dcRataIIITot = MyBase.Columns("RataIIITot")
            dcGiaVersata = MyBase.Columns("GiaVersata")
            dcTerrPartPoss = MyBase.Columns("TerrPartPoss")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Defines the 27 columns in a fixed order, then the key. String columns get a MaxLength,
        ''' and assigning a longer string raises an ArgumentException; for example, "AB" is refused
        ''' by FLAG, whose limit is 1.
        ''' </summary>
        Private Sub InitClass()
 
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
            ' The "PK" extended property is metadata for code outside this class, and the
            ' DataTable ignores it. It is set on three columns, while the unique key below also
            ' includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
   
            ' Numeric columns have no MaxLength. Int16 columns hold -32768 to 32767, and the
            ' Calc_M and Aliquota setters narrow these to a fixed list.
            dcCalc_M = New DataColumn("Calc_M", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_M)

            dcValoreRiv = New DataColumn("ValoreRiv", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcValoreRiv)

            dcAliquota = New DataColumn("Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAliquota)

            dcImpostaDov = New DataColumn("ImpostaDov", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpostaDov)

            dcImpostaVers = New DataColumn("ImpostaVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpostaVers)

            dcImpostaDaVers = New DataColumn("ImpostaDaVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImpostaDaVers)

            dcRateizzazione = New DataColumn("Rateizzazione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRateizzazione.MaxLength = 1
            MyBase.Columns.Add(dcRateizzazione)

            dcVersCum = New DataColumn("VersCum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcVersCum.MaxLength = 1
            MyBase.Columns.Add(dcVersCum)

            dcRataI = New DataColumn("RataI", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataI)

            dcRataII = New DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataII)

            dcRataIIInt = New DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIIInt)

            dcRataIITot = New DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIITot)

            dcRataIII = New DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIII)

            dcRataIIIInt = New DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIIIInt)

            dcRataIIITot = New DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcRataIIITot)

            dcGiaVersata = New DataColumn("GiaVersata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGiaVersata.MaxLength = 1
            MyBase.Columns.Add(dcGiaVersata)

            dcTerrPartPoss = New DataColumn("TerrPartPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTerrPartPoss.MaxLength = 1
            MyBase.Columns.Add(dcTerrPartPoss)

            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Auto-increment with seed 1 and step 1 numbers new rows 1, 2, 3 in the order NewRow
            ' creates them, so callers need not set Sys_Identity.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' The column refuses nulls and has no default, so Sys_NumDic must be set before the
            ' row is added; otherwise Rows.Add raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The final True makes this constraint the table's primary key, which also makes the
            ' five columns non-nullable and is what Rows.Find in FindByKey searches. Uniqueness
            ' applies to the five values together: two rows may share the three key strings if
            ' Sys_NumArc or Sys_Identity differs.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_162", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Like the other Column properties, this returns a cached field, so it gives Nothing until
        ''' InitClass or InitVars has run.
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

        Public ReadOnly Property Calc_MColumn() As DataColumn
            Get
                Return dcCalc_M
            End Get
        End Property

        Public ReadOnly Property ValoreRivColumn() As DataColumn
            Get
                Return dcValoreRiv
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property ImpostaDovColumn() As DataColumn
            Get
                Return dcImpostaDov
            End Get
        End Property

        Public ReadOnly Property ImpostaVersColumn() As DataColumn
            Get
                Return dcImpostaVers
            End Get
        End Property

        Public ReadOnly Property ImpostaDaVersColumn() As DataColumn
            Get
                Return dcImpostaDaVers
            End Get
        End Property

        Public ReadOnly Property RateizzazioneColumn() As DataColumn
            Get
                Return dcRateizzazione
            End Get
        End Property

        Public ReadOnly Property VersCumColumn() As DataColumn
            Get
                Return dcVersCum
            End Get
        End Property

        Public ReadOnly Property RataIColumn() As DataColumn
            Get
                Return dcRataI
            End Get
        End Property

        Public ReadOnly Property RataIIColumn() As DataColumn
            Get
                Return dcRataII
            End Get
        End Property

        Public ReadOnly Property RataIIIntColumn() As DataColumn
            Get
                Return dcRataIIInt
            End Get
        End Property

        Public ReadOnly Property RataIITotColumn() As DataColumn
            Get
                Return dcRataIITot
            End Get
        End Property

        Public ReadOnly Property RataIIIColumn() As DataColumn
            Get
                Return dcRataIII
            End Get
        End Property

        Public ReadOnly Property RataIIIIntColumn() As DataColumn
            Get
                Return dcRataIIIInt
            End Get
        End Property

        Public ReadOnly Property RataIIITotColumn() As DataColumn
            Get
                Return dcRataIIITot
            End Get
        End Property

        Public ReadOnly Property GiaVersataColumn() As DataColumn
            Get
                Return dcGiaVersata
            End Get
        End Property

        Public ReadOnly Property TerrPartPossColumn() As DataColumn
            Get
                Return dcTerrPartPoss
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
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based index; an index outside 0 to Count-1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_162Row
            Get
                Return CType(MyBase.Rows(index), _760_162Row)
            End Get
        End Property

        ''' <summary>
        ''' As with the dataset clone, InitVars rebinds the column fields to the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_162DataTable = CType(MyBase.Clone, _760_162DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already a _760_162Row with
        ''' Sys_Identity assigned. The row stays detached until Add_760_162Row is called.
        ''' </summary>
        Public Function New_760_162Row() As _760_162Row
            Return CType(MyBase.NewRow, _760_162Row)
        End Function

        Public Sub Remove_760_162Row(ByVal row As _760_162Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no deletion
            ' is left for a later save pass to see.
            MyBase.Rows.Remove(row)
        End Sub

        Public Sub Add_760_162Row(ByVal row As _760_162Row)
            ' Adding checks the non-null rules and the key; a second row with the same five key
            ' values raises ConstraintException.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each walk the table's rows. Items come back as Object and need casting to
        ''' _760_162Row.
        ''' </summary>
        Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes every row this table creates, through NewRow or through loading, a _760_162Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_162Row(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the DataTable base, which uses it when it builds arrays
        ''' of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_162Row)
        End Function

        ''' <summary>
        ''' Arguments must follow the key's column order, and Nothing is returned when no row
        ''' matches. For example, FindByKey("A","B","C","001",1) returns the row whose five key
        ''' cells equal those values.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_162Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_162Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _760_162Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' The owning table, cached by the constructor. Every accessor takes its column from it, so
        ''' the table's column fields must be bound before any accessor runs.
        ''' </summary>
        Private dt760_162 As _760_162DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cached once here, and every accessor below reads bridator columns
            ' through it.
            dt760_162 = CType(Me.Table, _760_162DataTable)
        End Sub

        ''' <summary>
        ''' All accessors follow this pattern. The getter passes the current cell and the column
        ''' name to a typed read helper of DataRowBase. The setter passes the current cell, the new
        ''' value and the column name to SetField, leaving null handling and conversion to those
        ''' helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.FLAGColumn), dt760_162.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.FLAGColumn), Value, dt760_162.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.DatVarColumn), dt760_162.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.DatVarColumn), Value, dt760_162.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.OraVarColumn), dt760_162.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.OraVarColumn), Value, dt760_162.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.FlagEditColumn), dt760_162.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.FlagEditColumn), Value, dt760_162.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.ChiavePadreDicColumn), dt760_162.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.ChiavePadreDicColumn), Value, dt760_162.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.ChiavePadreCustomColumn), dt760_162.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.ChiavePadreCustomColumn), Value, dt760_162.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.ChiaveCustomColumn), dt760_162.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.ChiaveCustomColumn), Value, dt760_162.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads go through GetFieldShort unchecked; only the setter limits values.
        ''' </summary>
        Public Property Calc_M() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt760_162.Calc_MColumn), dt760_162.Calc_MColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' This is a substring test on "0|1". For an Int16, only "0" and "1" are
                ' substrings, so 0 and 1 pass. Any other value, for example 2, shows a message
                ' box, and Exit Property leaves the cell unchanged without raising an exception.
                If Not ("0|1". Contains(Value.ToString()) )  Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_M della tabella 760_162", Value.ToString))
                    Exit Property 
                End If

                MyBase.SetField(Me(dt760_162.Calc_MColumn), Value, dt760_162.Calc_MColumn.ColumnName)
            End Set
        End Property

        Public Property ValoreRiv() As Int64
            Get
                ' The parameterless getter always passes False as the negative flag; the indexed
                ' overload below lets callers pass their own.
                Return MyBase.GetFieldlong(Me(dt760_162.ValoreRivColumn), dt760_162.ValoreRivColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt760_162.ValoreRivColumn), Value, dt760_162.ValoreRivColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna ValoreRiv
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property ValoreRiv(ByVal bolNegative As Boolean) As Int64
            Get
                ' Same read as ValoreRiv, but with the caller's flag passed through to
                ' GetFieldlong.
                Return MyBase.GetFieldlong(Me(dt760_162.ValoreRivColumn), dt760_162.ValoreRivColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' As with Calc_M, the getter is unchecked and only the setter filters values.
        ''' </summary>
        Public Property Aliquota() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt760_162.AliquotaColumn), dt760_162.AliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Split gives the list "0", "14", "16", and Contains compares whole strings. So 14
                ' is stored, while 1 or 15 shows the message and is discarded, and the cell keeps
                ' its old value.
                If Not ("0|14|16".Split("|"c).Contains(Value.ToString()) )  Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_162", Value.ToString))
                    Exit Property 
                End If

                MyBase.SetField(Me(dt760_162.AliquotaColumn), Value, dt760_162.AliquotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpostaDov, ImpostaVers and ImpostaDaVers follow the ValoreRiv pattern: an Int64 read
        ''' with the flag False, plus an indexed read that passes the caller's flag.
        ''' </summary>
        Public Property ImpostaDov() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_162.ImpostaDovColumn), dt760_162.ImpostaDovColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt760_162.ImpostaDovColumn), Value, dt760_162.ImpostaDovColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna ImpostaDov
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property ImpostaDov(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_162.ImpostaDovColumn), dt760_162.ImpostaDovColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property ImpostaVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_162.ImpostaVersColumn), dt760_162.ImpostaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt760_162.ImpostaVersColumn), Value, dt760_162.ImpostaVersColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna ImpostaVers
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property ImpostaVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_162.ImpostaVersColumn), dt760_162.ImpostaVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property ImpostaDaVers() As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_162.ImpostaDaVersColumn), dt760_162.ImpostaDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)

                MyBase.SetField(Me(dt760_162.ImpostaDaVersColumn), Value, dt760_162.ImpostaDaVersColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna ImpostaDaVers
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property ImpostaDaVers(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldlong(Me(dt760_162.ImpostaDaVersColumn), dt760_162.ImpostaDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' One-character column whose setter has no list check, so only MaxLength limits the value.
        ''' </summary>
        Public Property Rateizzazione() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.RateizzazioneColumn), dt760_162.RateizzazioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.RateizzazioneColumn), Value, dt760_162.RateizzazioneColumn.ColumnName)
            End Set
        End Property

        Public Property VersCum() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.VersCumColumn), dt760_162.VersCumColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.VersCumColumn), Value, dt760_162.VersCumColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Decimal columns RataI through RataIIITot follow the same pair: a default getter
        ''' passing False, and an indexed read passing the caller's flag to GetFieldDec.
        ''' </summary>
        Public Property RataI() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIColumn), dt760_162.RataIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIColumn), Value, dt760_162.RataIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataI
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIColumn), dt760_162.RataIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RataII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIColumn), dt760_162.RataIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIIColumn), Value, dt760_162.RataIIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataII
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIColumn), dt760_162.RataIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RataIIInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIIntColumn), dt760_162.RataIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIIIntColumn), Value, dt760_162.RataIIIntColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataIIInt
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIIntColumn), dt760_162.RataIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RataIITot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIITotColumn), dt760_162.RataIITotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIITotColumn), Value, dt760_162.RataIITotColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataIITot
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIITotColumn), dt760_162.RataIITotColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RataIII() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIIColumn), dt760_162.RataIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIIIColumn), Value, dt760_162.RataIIIColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataIII
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataIII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIIColumn), dt760_162.RataIIIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RataIIIInt() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIIIntColumn), dt760_162.RataIIIIntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIIIIntColumn), Value, dt760_162.RataIIIIntColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataIIIInt
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataIIIInt(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIIIntColumn), dt760_162.RataIIIIntColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property RataIIITot() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIITotColumn), dt760_162.RataIIITotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)

                MyBase.SetField(Me(dt760_162.RataIIITotColumn), Value, dt760_162.RataIIITotColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Indicizzatore per la colonna RataIIITot
        ''' </summary>
        ''' <param name="bolNegative">Abilita il ritorno alla negativita' in base al settaggio presente nella struttura di origine delle colonne</param>
        Public ReadOnly Property RataIIITot(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_162.RataIIITotColumn), dt760_162.RataIIITotColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' GiaVersata and TerrPartPoss are one-character strings with no list check in their
        ''' setters.
        ''' </summary>
        Public Property GiaVersata() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.GiaVersataColumn), dt760_162.GiaVersataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.GiaVersataColumn), Value, dt760_162.GiaVersataColumn.ColumnName)
            End Set
        End Property

        Public Property TerrPartPoss() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.TerrPartPossColumn), dt760_162.TerrPartPossColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.TerrPartPossColumn), Value, dt760_162.TerrPartPossColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key, limited to three characters. A change on a row already in the
        ''' table is checked against the unique key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_162.Sys_NumArcColumn), dt760_162.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dt760_162.Sys_NumArcColumn), Value, dt760_162.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filled by auto-increment when the row is created. A hand-assigned value can equal one
        ''' the counter later generates, but the key fails only if the other four key cells also
        ''' match.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_162.Sys_IdentityColumn), dt760_162.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_162.Sys_IdentityColumn), Value, dt760_162.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added to the table, since the column refuses nulls.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dt760_162.Sys_NumDicColumn), dt760_162.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dt760_162.Sys_NumDicColumn), Value, dt760_162.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
