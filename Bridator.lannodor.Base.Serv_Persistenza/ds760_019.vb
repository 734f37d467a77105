' Holds one typed table named "760_019" inside a DataSetBase subclass, with a typed row class
' whose properties read and write each of the 52 columns that the table's InitClass defines,
' through base-class helpers. A new set builds its layout in code. A deserialized set rebuilds its
' layout from the schema string in the stream and merges it in, so at run time the layout can come
' from either place. After either path, InitVars must run so that the dataset's table field and
' the table's column fields point at the objects actually held in the collections, and both Clone
' overrides repeat that step. Rows are created with New_760_019Row, filled, and then added with
' Add_760_019Row, which is where the unique key and the non-null columns are enforced. FindByKey
' looks rows up by the same four key values.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' This is a typed set with a single table, "760_019". It can be rebuilt from a serialization
''' stream that carries bridator schema.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_019
    Inherits DataSetBase

#Region "Code"

    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it on the default path, and InitVars
    ''' sets it after deserialization or cloning. It stays Nothing when a deserialized schema has no
    ''' table named "760_019", and in that case the _760_019 property also returns Nothing.
    ''' </summary>
    Private dt760_019 As _760_019DataTable

#End Region

#Region "Constructors"

    '''-------------------------------------------------------------------------------
    ''' <summary>
    ''' Create New instance and initialize
    ''' </summary>
    '''-------------------------------------------------------------------------------
    Public Sub New()

        ' InitClass runs after the base constructor, so the table and bridator key exist before the
        ' instance is returned.
        MyBase.New()

        'This call initializes the DataSet
        InitClass()

    End Sub

    '''-------------------------------------------------------------------------------
    ''' <summary>
    ''' Deserializes a DataSet from the serialization stream
    ''' </summary>
    ''' <param name="info">A System.Runtime.Serialization.SerializationInfo object
    ''' that holds all the property values required to serialize the object.
    ''' </param>
    ''' <param name="context">A System.Runtime.Serialization.StreamingContext object
    ''' that contains the source and destination of the serialized stream associated
    ''' with the object.
    ''' </param>
    '''-------------------------------------------------------------------------------
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
            ByVal context As System.Runtime.Serialization.StreamingContext)

        ' The deserializing constructor calls the parameterless base constructor rather than
        ' passing info and context on. This body therefore rebuilds both the table layout and the
        ' data explicitly: layout first, data last.
        MyBase.New()

        ' GetValue asks for an entry named "XmlSchema" as a String and throws
        ' SerializationException if the stream has no such entry. CStr leaves a Nothing value as
        ' Nothing, which selects the InitClass branch below.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        ' A schema string means the set was serialized with bridator schema. The tables are rebuilt
        ' from it, so that the columns and constraints follow the stream rather than
        ' InitClass. If the string is Nothing, the default layout from InitClass is used
        ' instead.
        If Not strSchema Is Nothing Then

            ' A throwaway DataSet receives the parsed schema, so the schema's tables, columns and
            ' constraints can be inspected and copied over before any of them touch this instance.
            Dim ds As New DataSet()
            ' The schema text is read from memory through an XmlTextReader, so the reader's
            ' settings can be changed before ReadXmlSchema sees any content.
            Dim schemaReader As New Xml.XmlTextReader(New System.IO.StringReader(strSchema))
            ' With DtdProcessing set to Prohibit, a schema string that contains a DTD makes the
            ' reader throw an XmlException instead of processing the DTD.
            schemaReader.DtdProcessing = Xml.DtdProcessing.Prohibit
            ' A Nothing resolver means that references to external resources inside the schema are
            ' not fetched.
            schemaReader.XmlResolver = Nothing
            ' ReadXmlSchema creates in ds the tables, columns and constraints the string
            ' describes. No rows are loaded here, so ds stays empty of data.
            ds.ReadXmlSchema(schemaReader)

            ' Only a table named exactly "760_019" is taken over, wrapped in the typed class
            ' through its second constructor, which copies only the name. The new typed table has
            ' no columns at this point, and Merge below supplies them. Any other table in the
            ' schema is not added here but arrives through Merge.
            If Not ds.Tables("760_019") Is Nothing Then Tables.Add(New _760_019DataTable(ds.Tables("760_019")))

            ' The name and the constraint setting are copied from the schema, so the rebuilt set
            ' matches what was serialized rather than the defaults that InitClass would set.
            DataSetName = ds.DataSetName
            EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add matches tables by name, copies the columns and
            ' constraints the typed table lacks, and adds any table this set does not have yet.
            ' The False for preserveChanges has no rows to act on, because ds is empty.
            Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge. Before Merge the typed table has no columns, and
            ' every column field would be looked up as Nothing.
            InitVars()

        Else

            ' Without a schema string, the set falls back to the layout built in code, with the
            ' full column set and the four-column key.
            InitClass()

        End If

        ' GetSerializationData reads the serialized data from info into the tables built above. It
        ' runs last because the tables it fills must already exist with their columns.
        GetSerializationData(info, context)

    End Sub

#End Region

#Region "Routines"

    ''' <summary>
    ''' Call by Constructor to initialize variables
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub InitVars()
        ' The table is looked up by name, so this works both after InitClass and after Merge. A
        ' missing table gives Nothing. A table of that name that is not a _760_019DataTable makes
        ' CType throw InvalidCastException.
        dt760_019 = CType(Tables("760_019"), ds760_019._760_019DataTable)
        ' The column fields are refreshed only when the table is present, because the schema path
        ' can leave the table out.
        If Not dt760_019 Is Nothing Then dt760_019.InitVars()
    End Sub

    ''' <summary>
    ''' Initialize Class
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitClass()

        ' This name is used only when no schema came with the data. A deserialized set takes
        ' bridator name from the stream.
        DataSetName = "ds760_019"
        ' With constraint checking on, the key from the table's InitClass is checked whenever a
        ' row is added or its key values change. Rows.Find also depends on that key.
        EnforceConstraints = True

        ' The table is created with bridator full column set and key before it is added, so the
        ' constraint is in force from the first row.
        dt760_019 = New _760_019DataTable()
        ' Tables.Add puts the table into this set. Adding a second table with the same name
        ' "760_019" would throw DuplicateNameException.
        Tables.Add(dt760_019)

    End Sub

    ''' <summary>
    ''' Serialize Tables
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False marks the Tables collection as something property-based serialization
        ' should not write out, because both constructors rebuild the tables themselves.
        Return False
    End Function

    ''' <summary>
    ''' Serialize Relations
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are skipped for the same reason. No relation is defined in this class.
        Return False
    End Function

    ''' <summary>
    ''' Restituisce la tabella di tipo objtype
    ''' </summary>
    ''' <param name="objtype">Tipo datatable cercato</param>
    ''' <returns>DataTableBase</returns>
    ''' <remarks></remarks>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        ' Walks Tables in collection order and returns the first table whose runtime type equals
        ' objtype exactly; a derived type does not count as a match. For example,
        ' GetType(ds760_019._760_019DataTable) returns the typed table when it is present, but
        ' GetType(DataTableBase) does not match it, because the typed table's runtime type is the
        ' subclass.
        For Each dt As System.Data.DataTable In Me.Tables
            ' Precondition: objtype should be DataTableBase or a type derived from it. If a
            ' present table matched a DataTable type outside that hierarchy, the CType cast would
            ' throw InvalidCastException.
            If Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next
        ' Nothing means no table in the set has exactly that type. This includes objtype =
        ' Nothing, because Equals against Nothing is False for every table.
        Return Nothing

    End Function


#End Region

#Region "Properties"

    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so the result is only as current as
    ''' the last InitClass or InitVars call on this instance.
    ''' </summary>
    Public ReadOnly Property _760_019() As _760_019DataTable
        Get
            Return dt760_019
        End Get
    End Property

#End Region

#Region "Functions"

    ''' <summary>
    ''' clone
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function Clone() As System.Data.DataSet

        ' The clone's table field is refreshed from bridator own Tables collection, so that
        ' _760_019 returns the clone's table and not the source's table or Nothing.
        Dim ret As ds760_019 = CType(MyBase.Clone, ds760_019)
        ' MyBase.Clone creates a new instance of this class and copies the tables and constraints
        ' into it without rows. The InitVars call is what makes the copy's field refer to the
        ' copy's own table.
        ret.InitVars()
        Return ret

    End Function

#End Region

#Region "Subclasses"

    ''' <summary>
    ''' This is the typed table. Bridator column layout comes either from InitClass or from a merged
    ''' schema, and FindByKey depends on the primary key over ChiavePadre, ChiaveCustom,
    ''' ChiaveMov and Sys_NumArc.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_019DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Code"

        ''' <summary>
        ''' Column references for all 52 columns. InitClass fills them when the table builds its own
        ''' layout, and InitVars fills them when the columns came from a merged schema or a clone.
        ''' The ...Column properties return these fields, and every row property reaches its column
        ''' through them, so a field left Nothing makes the matching row property throw
        ''' NullReferenceException.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcChiaveMov As System.Data.DataColumn
        Private dcNumQuadro As System.Data.DataColumn
        Private dcPrimoQuadro As System.Data.DataColumn
        Private dcCalc_Z As System.Data.DataColumn
        Private dcZ1_CodFis As System.Data.DataColumn
        Private dcZ2_Somme As System.Data.DataColumn
        Private dcZ2_Ali As System.Data.DataColumn
        Private dcZ2_Riten As System.Data.DataColumn
        Private dcZ3_Somme As System.Data.DataColumn
        Private dcZ3_Ali As System.Data.DataColumn
        Private dcZ3_Riten As System.Data.DataColumn
        Private dcZ4_Somme As System.Data.DataColumn
        Private dcZ4_Ali As System.Data.DataColumn
        Private dcZ4_Riten As System.Data.DataColumn
        Private dcZ5_Somme As System.Data.DataColumn
        Private dcZ5_Ali As System.Data.DataColumn
        Private dcZ5_Riten As System.Data.DataColumn
        Private dcZ6_Somme As System.Data.DataColumn
        Private dcZ6_Ali As System.Data.DataColumn
        Private dcZ6_Riten As System.Data.DataColumn
        Private dcZ7_Somme As System.Data.DataColumn
        Private dcZ7_Ali As System.Data.DataColumn
        Private dcZ7_Riten As System.Data.DataColumn
        Private dcZ8_Somme As System.Data.DataColumn
        Private dcZ8_Ali As System.Data.DataColumn
        Private dcZ8_Riten As System.Data.DataColumn
        Private dcZ9_Somme As System.Data.DataColumn
        Private dcZ9_Ali As System.Data.DataColumn
        Private dcZ9_Riten As System.Data.DataColumn
        Private dcZ10_Somme As System.Data.DataColumn
        Private dcZ10_Ali As System.Data.DataColumn
        Private dcZ10_Riten As System.Data.DataColumn
        Private dcF_TotRit As System.Data.DataColumn
        Private dcF_TotVer As System.Data.DataColumn
        Private dcZ30 As System.Data.DataColumn
        Private dcZ31c1 As System.Data.DataColumn
        Private dcZ31c2 As System.Data.DataColumn
        Private dcZ31c3 As System.Data.DataColumn
        Private dcZ31c4 As System.Data.DataColumn
        Private dcZ31c5 As System.Data.DataColumn
        Private dcZ31c6 As System.Data.DataColumn
        Private dcNumProF As System.Data.DataColumn
        Private dcEveEcc As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

#End Region

#Region "Constructors"

        ''' <summary>
        ''' This constructor builds the full column layout through InitClass. The dataset's
        ''' InitClass and bridator Clone path both rely on the table being complete once construction
        ''' returns.
        ''' </summary>
        Friend Sub New()

            ' The name passed to the base must stay "760_019". The dataset's InitVars and the
            ' deserializing constructor both find the table by that exact name.
            MyBase.New("760_019")

            ' InitClass creates every column and the key here. The second constructor skips this
            ' step and relies on Merge and InitVars instead.
            InitClass()

            ' The same five base-class settings are assigned, with the same values, in both
            ' constructors. A change to one constructor must be copied to the other, or tables
            ' rebuilt from a schema will carry different settings from tables built in code.
            NomeDatabase = "TELROTRO-2023"

            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Called by the dataset's deserializing constructor. It copies the source table's name and
        ''' nothing else, so the result has no columns, no key and Nothing in every column field
        ''' until Merge and InitVars have run.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)

            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2023"

            YearForDbUnico = "2023"

            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "lannodor"

        End Sub

#End Region

#Region "Routines"

        ''' <summary>
        ''' Call by Constructor to initialize variables
        ''' </summary>
        ''' <remarks></remarks>
        Friend Sub InitVars()

            ' Each field is refreshed by name. Columns(name) returns Nothing for a name the table
            ' lacks, so a schema missing one of these columns leaves only that field Nothing
            ' instead of failing here. The failure shows up later, when the matching row property
            ' is used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcNumQuadro = MyBase.Columns("NumQuadro")
            dcPrimoQuadro = MyBase.Columns("PrimoQuadro")
            dcCalc_Z = MyBase.Columns("Calc_Z")
            dcZ1_CodFis = MyBase.Columns("Z1_CodFis")
            dcZ2_Somme = MyBase.Columns("Z2_Somme")
            dcZ2_Ali = MyBase.Columns("Z2_Ali")
            dcZ2_Riten = MyBase.Columns("Z2_Riten")
            dcZ3_Somme = MyBase.Columns("Z3_Somme")
            dcZ3_Ali = MyBase.Columns("Z3_Ali")
            dcZ3_Riten = MyBase.Columns("Z3_Riten")
            dcZ4_Somme = MyBase.Columns("Z4_Somme")
            dcZ4_Ali = MyBase.Columns("Z4_Ali")
            dcZ4_Riten = MyBase.Columns("Z4_Riten")
            dcZ5_Somme = MyBase.Columns("Z5_Somme")
            dcZ5_Ali = MyBase.Columns("Z5_Ali")
            dcZ5_Riten = MyBase.Columns("Z5_Riten")
            dcZ6_Somme = MyBase.Columns("Z6_Somme")
            dcZ6_Ali = MyBase.Columns("Z6_Ali")
            dcZ6_Riten = MyBase.Columns("Z6_Riten")
            dcZ7_Somme = MyBase.Columns("Z7_Somme")
            dcZ7_Ali = MyBase.Columns("Z7_Ali")
            dcZ7_Riten = MyBase.Columns("Z7_Riten")
            dcZ8_Somme = MyBase.Columns("Z8_Somme")
            dcZ8_Ali = MyBase.Columns("Z8_Ali")
            dcZ8_Riten = MyBase.Columns("Z8_Riten")
            dcZ9_Somme = MyBase.Columns("Z9_Somme")
            dcZ9_Ali = MyBase.Columns("Z9_Ali")
            dcZ9_Riten = MyBase.Columns("Z9_Riten")
            dcZ10_Somme = MyBase.Columns("Z10_Somme")
            dcZ10_Ali = MyBase.Columns("Z10_Ali")
            dcZ10_Riten = MyBase.Columns("Z10_Riten")
            dcF_TotRit = MyBase.Columns("F_TotRit")
            dcF_TotVer = MyBase.Columns("F_TotVer")
            dcZ30 = MyBase.Columns("Z30")
            dcZ31c1 = MyBase.Columns("Z31c1")
            dcZ31c2 = MyBase.Columns("Z31c2")
            dcZ31c3 = MyBase.Columns("Z31c3")
            dcZ31c4 = MyBase.Columns("Z31c4")
            dcZ31c5 = MyBase.Columns("Z31c5")
            dcZ31c6 = MyBase.Columns("Z31c6")
            dcNumProF = MyBase.Columns("NumProF")
            dcEveEcc = MyBase.Columns("EveEcc")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Initialize Class
        ''' </summary>
        ''' <remarks></remarks>
        Private Sub InitClass()

            ' MaxLength limits the length of a stored string, and storing a longer one throws
            ' ArgumentException. FLAG accepts one character, so "AB" is rejected while "A" is
            ' stored.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar allows six characters and OraVar four. A seven-character DatVar value is
            ' rejected by the column itself, whatever the caller intends. Nothing here checks the
            ' contents of either string.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            ' FlagEdit is a one-character string like FLAG, with no list of allowed values in this
            ' class.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property marks ChiavePadre, ChiaveCustom, ChiaveMov and NumQuadro.
            ' It is separate from the unique constraint at the end of InitClass, which covers
            ' ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc, so the marked columns and the
            ' enforced key are different sets of four.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Key part lengths are ChiavePadre 4, ChiaveCustom 3, ChiaveMov 4 and Sys_NumArc 3
            ' characters. A key passed to FindByKey with a longer part can never match a stored
            ' row.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            dcChiaveMov = New System.Data.DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)

            dcNumQuadro = New System.Data.DataColumn("NumQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumQuadro.MaxLength = 1
            ' NumQuadro carries the marker but is not in the enforced key. Two rows that differ
            ' only in NumQuadro still collide under the constraint and cannot both be added.
            dcNumQuadro.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcNumQuadro)

            dcPrimoQuadro = New System.Data.DataColumn("PrimoQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PrimoQuadro is a single character and takes no part in the key.
            dcPrimoQuadro.MaxLength = 1
            MyBase.Columns.Add(dcPrimoQuadro)

            ' Calc_Z is Int16. Bridator setter accepts only the values that pass the "0|1" check.
            dcCalc_Z = New System.Data.DataColumn("Calc_Z", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_Z)

            dcZ1_CodFis = New System.Data.DataColumn("Z1_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Z1_CodFis is the longest string column, at 16 characters. Like the other string
            ' columns, it has no default value, so it stays null in a new row until it is set.
            dcZ1_CodFis.MaxLength = 16
            MyBase.Columns.Add(dcZ1_CodFis)

            ' The decimal columns have no length limit, default, expression or null restriction.
            ' Each one stays DBNull in a new row until it is set, and reads go through
            ' GetFieldDec.
            dcZ2_Somme = New System.Data.DataColumn("Z2_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ2_Somme)

            dcZ2_Ali = New System.Data.DataColumn("Z2_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ2_Ali)

            dcZ2_Riten = New System.Data.DataColumn("Z2_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ2_Riten)

            dcZ3_Somme = New System.Data.DataColumn("Z3_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ3_Somme)

            dcZ3_Ali = New System.Data.DataColumn("Z3_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ3_Ali)

            dcZ3_Riten = New System.Data.DataColumn("Z3_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ3_Riten)

            dcZ4_Somme = New System.Data.DataColumn("Z4_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ4_Somme)

            dcZ4_Ali = New System.Data.DataColumn("Z4_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ4_Ali)

            dcZ4_Riten = New System.Data.DataColumn("Z4_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ4_Riten)

            dcZ5_Somme = New System.Data.DataColumn("Z5_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ5_Somme)

            dcZ5_Ali = New System.Data.DataColumn("Z5_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ5_Ali)

            dcZ5_Riten = New System.Data.DataColumn("Z5_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ5_Riten)

            dcZ6_Somme = New System.Data.DataColumn("Z6_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ6_Somme)

            dcZ6_Ali = New System.Data.DataColumn("Z6_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ6_Ali)

            dcZ6_Riten = New System.Data.DataColumn("Z6_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ6_Riten)

            dcZ7_Somme = New System.Data.DataColumn("Z7_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ7_Somme)

            dcZ7_Ali = New System.Data.DataColumn("Z7_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ7_Ali)

            dcZ7_Riten = New System.Data.DataColumn("Z7_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ7_Riten)

            dcZ8_Somme = New System.Data.DataColumn("Z8_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ8_Somme)

            dcZ8_Ali = New System.Data.DataColumn("Z8_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ8_Ali)

            dcZ8_Riten = New System.Data.DataColumn("Z8_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ8_Riten)

            dcZ9_Somme = New System.Data.DataColumn("Z9_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ9_Somme)

            dcZ9_Ali = New System.Data.DataColumn("Z9_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ9_Ali)

            dcZ9_Riten = New System.Data.DataColumn("Z9_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ9_Riten)

            ' Z10 closes the run of triples that starts at Z2. Each triple is three separate
            ' decimal columns and shares no constraint or expression with the others.
            dcZ10_Somme = New System.Data.DataColumn("Z10_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ10_Somme)

            dcZ10_Ali = New System.Data.DataColumn("Z10_Ali", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ10_Ali)

            dcZ10_Riten = New System.Data.DataColumn("Z10_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ10_Riten)

            ' F_TotRit and F_TotVer are defined without an Expression, so they are ordinary stored
            ' columns rather than computed ones. Nothing in this class fills them from the other
            ' decimal columns.
            dcF_TotRit = New System.Data.DataColumn("F_TotRit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_TotRit)

            dcF_TotVer = New System.Data.DataColumn("F_TotVer", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcF_TotVer)

            ' Z30 and the six Z31 columns use the same plain decimal definition as the Z triples.
            dcZ30 = New System.Data.DataColumn("Z30", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ30)

            ' Z31c1 to Z31c6 are six independent columns, created and added in numeric order.
            dcZ31c1 = New System.Data.DataColumn("Z31c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ31c1)

            dcZ31c2 = New System.Data.DataColumn("Z31c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ31c2)

            dcZ31c3 = New System.Data.DataColumn("Z31c3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ31c3)

            dcZ31c4 = New System.Data.DataColumn("Z31c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ31c4)

            dcZ31c5 = New System.Data.DataColumn("Z31c5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ31c5)

            dcZ31c6 = New System.Data.DataColumn("Z31c6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcZ31c6)

            ' NumProF is Int16 with no value check in bridator setter.
            dcNumProF = New System.Data.DataColumn("NumProF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumProF)

            ' EveEcc is Int16. Bridator setter checks values against the "0|1|2|99" text before
            ' storing them.
            dcEveEcc = New System.Data.DataColumn("EveEcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcEveEcc)

            ' Sys_NumArc is the fourth column of the primary key, so every row needs a value
            ' here. FindByKey takes it as bridator last argument.
            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc allows at most three characters. Creating the constraint below also sets
            ' AllowDBNull to False on it, as on the other key columns.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' With AutoIncrement on, seed 1 and step 1, new rows in an empty table get 1, 2, 3
            ' and so on, counted per table instance. A cloned or deserialized table keeps bridator
            ' own count. Because AllowDBNull is False, the column can never be left empty.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has neither a default nor autoincrement. A row added without a value for
            ' it fails with NoNullAllowedException at Rows.Add.
            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes these four columns the table's primary key, in this
            ' order. This has three effects. FindByKey can use Rows.Find. The four columns
            ' stop accepting null. Adding a second row with the same four values throws a
            ' ConstraintException while EnforceConstraints is on. Changing this column list or
            ' bridator order means changing FindByKey to match.
            Constraints.Add(New System.Data.UniqueConstraint("Uqc760_019", New System.Data.DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub

#End Region

#Region "Properties"

        ''' <summary>
        ''' Each ...Column property returns its cached field. The field is Nothing until InitClass
        ''' or InitVars has set it, and after InitVars it refers to the column object actually in
        ''' Columns.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' ChiavePadreColumn, ChiaveCustomColumn, ChiaveMovColumn and Sys_NumArcColumn are the
        ''' columns of the enforced key, in the order FindByKey expects its arguments.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveMovColumn() As System.Data.DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property NumQuadroColumn() As System.Data.DataColumn
            Get
                Return dcNumQuadro
            End Get
        End Property

        Public ReadOnly Property PrimoQuadroColumn() As System.Data.DataColumn
            Get
                Return dcPrimoQuadro
            End Get
        End Property

        ''' <summary>
        ''' Writing through the column object bypasses the row's Calc_Z setter. For example,
        ''' row(table.Calc_ZColumn) = CShort(5) is stored, with no message box.
        ''' </summary>
        Public ReadOnly Property Calc_ZColumn() As System.Data.DataColumn
            Get
                Return dcCalc_Z
            End Get
        End Property

        Public ReadOnly Property Z1_CodFisColumn() As System.Data.DataColumn
            Get
                Return dcZ1_CodFis
            End Get
        End Property

        Public ReadOnly Property Z2_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ2_Somme
            End Get
        End Property

        Public ReadOnly Property Z2_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ2_Ali
            End Get
        End Property

        Public ReadOnly Property Z2_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ2_Riten
            End Get
        End Property

        Public ReadOnly Property Z3_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ3_Somme
            End Get
        End Property

        Public ReadOnly Property Z3_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ3_Ali
            End Get
        End Property

        Public ReadOnly Property Z3_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ3_Riten
            End Get
        End Property

        Public ReadOnly Property Z4_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ4_Somme
            End Get
        End Property

        Public ReadOnly Property Z4_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ4_Ali
            End Get
        End Property

        Public ReadOnly Property Z4_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ4_Riten
            End Get
        End Property

        Public ReadOnly Property Z5_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ5_Somme
            End Get
        End Property

        Public ReadOnly Property Z5_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ5_Ali
            End Get
        End Property

        Public ReadOnly Property Z5_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ5_Riten
            End Get
        End Property

        Public ReadOnly Property Z6_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ6_Somme
            End Get
        End Property

        Public ReadOnly Property Z6_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ6_Ali
            End Get
        End Property

        Public ReadOnly Property Z6_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ6_Riten
            End Get
        End Property

        Public ReadOnly Property Z7_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ7_Somme
            End Get
        End Property

        Public ReadOnly Property Z7_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ7_Ali
            End Get
        End Property

        Public ReadOnly Property Z7_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ7_Riten
            End Get
        End Property

        Public ReadOnly Property Z8_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ8_Somme
            End Get
        End Property

        Public ReadOnly Property Z8_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ8_Ali
            End Get
        End Property

        Public ReadOnly Property Z8_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ8_Riten
            End Get
        End Property

        Public ReadOnly Property Z9_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ9_Somme
            End Get
        End Property

        Public ReadOnly Property Z9_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ9_Ali
            End Get
        End Property

        Public ReadOnly Property Z9_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ9_Riten
            End Get
        End Property

        Public ReadOnly Property Z10_SommeColumn() As System.Data.DataColumn
            Get
                Return dcZ10_Somme
            End Get
        End Property

        Public ReadOnly Property Z10_AliColumn() As System.Data.DataColumn
            Get
                Return dcZ10_Ali
            End Get
        End Property

        Public ReadOnly Property Z10_RitenColumn() As System.Data.DataColumn
            Get
                Return dcZ10_Riten
            End Get
        End Property

        Public ReadOnly Property F_TotRitColumn() As System.Data.DataColumn
            Get
                Return dcF_TotRit
            End Get
        End Property

        Public ReadOnly Property F_TotVerColumn() As System.Data.DataColumn
            Get
                Return dcF_TotVer
            End Get
        End Property

        Public ReadOnly Property Z30Column() As System.Data.DataColumn
            Get
                Return dcZ30
            End Get
        End Property

        Public ReadOnly Property Z31c1Column() As System.Data.DataColumn
            Get
                Return dcZ31c1
            End Get
        End Property

        Public ReadOnly Property Z31c2Column() As System.Data.DataColumn
            Get
                Return dcZ31c2
            End Get
        End Property

        Public ReadOnly Property Z31c3Column() As System.Data.DataColumn
            Get
                Return dcZ31c3
            End Get
        End Property

        Public ReadOnly Property Z31c4Column() As System.Data.DataColumn
            Get
                Return dcZ31c4
            End Get
        End Property

        Public ReadOnly Property Z31c5Column() As System.Data.DataColumn
            Get
                Return dcZ31c5
            End Get
        End Property

        Public ReadOnly Property Z31c6Column() As System.Data.DataColumn
            Get
                Return dcZ31c6
            End Get
        End Property

        Public ReadOnly Property NumProFColumn() As System.Data.DataColumn
            Get
                Return dcNumProF
            End Get
        End Property

        ''' <summary>
        ''' Writing through EveEccColumn on a row skips the "0|1|2|99" check in the EveEcc setter.
        ''' </summary>
        Public ReadOnly Property EveEccColumn() As System.Data.DataColumn
            Get
                Return dcEveEcc
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' This exposes the autoincrement column, whose seed and step InitClass set to 1. A
        ''' schema-built table takes these settings from the merged schema instead.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count. It still includes rows marked deleted until AcceptChanges, and it
        ''' excludes detached rows returned by New_760_019Row.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        Public ReadOnly Property Item(ByVal index As Integer) As _760_019Row
            Get
                ' Item indexes Rows in collection order. An index outside 0 to Count - 1 throws
                ' IndexOutOfRangeException, and reading a field of a deleted row throws
                ' DeletedRowInaccessibleException.
                Return CType(Rows(index), _760_019Row)
            End Get
        End Property

#End Region

#Region "Functions"

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function Clone() As System.Data.DataTable

            ' MyBase.Clone returns an instance of this class with the same columns and constraints
            ' but no rows.
            Dim ret As _760_019DataTable = CType(MyBase.Clone, _760_019DataTable)
            ' InitVars repoints the copy's column fields at the copy's own columns. Without this
            ' call, the copy's fields would not refer to the columns in the copy's Columns
            ' collection.
            ret.InitVars()
            Return ret

        End Function

        ''' <summary>
        ''' The row comes back detached from the table. It takes bridator Sys_Identity value from the
        ''' table's counter, but it is not in Rows until Add_760_019Row is called. Before that
        ''' call it is not counted and FindByKey cannot find it.
        ''' </summary>
        Public Function New_760_019Row() As _760_019Row

            ' NewRow goes through NewRowFromBuilder below, so the cast to _760_019Row holds for
            ' every row this table creates.
            Return CType(NewRow, _760_019Row)

        End Function

        Public Sub Remove_760_019Row(ByVal row As _760_019Row)

            ' Rows.Remove takes the row out at once and leaves it detached rather than marking it
            ' deleted, so the removal is not kept as a pending change in the table.
            Rows.Remove(row)

        End Sub

        Public Sub Add_760_019Row(ByVal row As _760_019Row)

            ' Rows.Add is where the table's rules apply. A null in a key column or in Sys_NumDic
            ' throws NoNullAllowedException. A repeat of an existing four-part key throws
            ' ConstraintException while constraints are enforced. A row that belongs to another
            ' table throws ArgumentException.
            Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' Enumeration yields the rows in collection order as Object. Each one is a
            ' _760_019Row, so For Each can declare that type.
            Return Rows.GetEnumerator

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow

            ' Overriding this builder hook is what makes every row this table creates a
            ' _760_019Row, whether it comes from NewRow, from Rows.Add with a value array, or from
            ' loading data.
            Return New _760_019Row(builder)

        End Function

        Protected Overrides Function GetRowType() As System.Type

            ' GetRowType tells the base class which element type to use when it builds row arrays,
            ' such as the result of Select.
            Return GetType(_760_019Row)

        End Function

        ''' <summary>
        ''' Utilizzabile per la ricerca mediante la chiave nella collection DataTable.Rows
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_019Row

            ' Rows.Find matches the array against the primary key in key order, so the arguments
            ' must follow ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc. FindByKey("A1", "B1",
            ' "C1", "D1") returns the row whose four key columns hold those values, or Nothing
            ' when no row does. A table whose layout came from a schema without a primary key
            ' makes Find throw MissingPrimaryKeyException.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_019Row)

        End Function

#End Region

    End Class 'End Of DataTable Class

    ''' <summary>
    ''' DataRow
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_019Row
        Inherits DataRowBase

#Region "Code"

        ''' <summary>
        ''' Set once, in the constructor, from Me.Table. Every accessor reaches its column through
        ''' this field.
        ''' </summary>
        Private dt760_019 As _760_019DataTable

#End Region

#Region "Constructors"

        ''' <summary>
        ''' The owning table is cached once, when the row is built. Every property reads bridator
        ''' column through that table, so the row always refers to the table that created it.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)

            MyBase.New(rb)
            ' The builder has already tied the row to the table that created it, so Me.Table is
            ' that table. The cast succeeds when that table is a _760_019DataTable, as it is for
            ' rows created through NewRowFromBuilder.
            dt760_019 = CType(Me.Table, _760_019DataTable)

        End Sub

#End Region

#Region "Properties"

        Public Property FLAG() As String
            Get
                ' Each getter passes the current raw value and the column name to a base-class
                ' helper and returns the helper's result. Each setter passes the raw value, the
                ' new value and the column name to SetField, and the write happens inside that
                ' helper. Apart from the Calc_Z and EveEcc setters, no property checks values
                ' before handing them on.
                Return GetFieldString(MyBase.Item(dt760_019.FLAGColumn), dt760_019.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.FLAGColumn), Value, dt760_019.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.DatVarColumn), dt760_019.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.DatVarColumn), Value, dt760_019.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.OraVarColumn), dt760_019.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.OraVarColumn), Value, dt760_019.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.FlagEditColumn), dt760_019.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.FlagEditColumn), Value, dt760_019.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' ChiavePadre is part of the key. Changing it on a row already in the table
                ' re-checks the constraint, so a value that duplicates another row's four key
                ' values throws ConstraintException.
                Return GetFieldString(MyBase.Item(dt760_019.ChiavePadreColumn), dt760_019.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.ChiavePadreColumn), Value, dt760_019.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.ChiaveCustomColumn), dt760_019.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.ChiaveCustomColumn), Value, dt760_019.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.ChiaveMovColumn), dt760_019.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.ChiaveMovColumn), Value, dt760_019.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property NumQuadro() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.NumQuadroColumn), dt760_019.NumQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' NumQuadro is outside the enforced key, so changing it cannot by itself cause a
                ' key violation.
                SetField(MyBase.Item(dt760_019.NumQuadroColumn), Value, dt760_019.NumQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property PrimoQuadro() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.PrimoQuadroColumn), dt760_019.PrimoQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.PrimoQuadroColumn), Value, dt760_019.PrimoQuadroColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_Z() As Int16
            Get
                ' Reads go through GetFieldShort, the helper that matches the column's Int16 type.
                Return GetFieldShort(MyBase.Item(dt760_019.Calc_ZColumn), dt760_019.Calc_ZColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The test is a substring search in "0|1". With Value = 1 the text "1" is found,
                ' so the value is stored. With 2 or 10, the texts "2" and "10" do not occur, so
                ' the value is rejected. Int16 text holds only digits and a minus sign, so only 0
                ' and 1 pass.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value only shows a modal message box naming the value and the
                    ' column. Nothing is stored, no exception is raised, and the caller cannot
                    ' tell that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Z della tabella 760_019", Value.ToString))
                Else
                    SetField(MyBase.Item(dt760_019.Calc_ZColumn), Value, dt760_019.Calc_ZColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Z1_CodFis() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.Z1_CodFisColumn), dt760_019.Z1_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.Z1_CodFisColumn), Value, dt760_019.Z1_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal setters make no range check here, so zero and negative amounts are handed to
        ''' SetField as given.
        ''' </summary>
        Public Property Z2_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z2_SommeColumn), dt760_019.Z2_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z2_SommeColumn), Value, dt760_019.Z2_SommeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has the same name as the property above and differs only by bridator
        ''' parameter. Z2_Somme reads through the plain helper, while Z2_Somme(True) or
        ''' Z2_Somme(False) passes the flag on to GetFieldDec. The same pair exists for every
        ''' decimal field down to Z31c6.
        ''' </summary>
        Public ReadOnly Property Z2_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z2_SommeColumn), dt760_019.Z2_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z2_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z2_AliColumn), dt760_019.Z2_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z2_AliColumn), Value, dt760_019.Z2_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z2_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This overload reads the same column as Z2_Ali. Only the bolNegative flag passed
                ' to GetFieldDec differs.
                Return GetFieldDec(MyBase.Item(dt760_019.Z2_AliColumn), dt760_019.Z2_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z2_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z2_RitenColumn), dt760_019.Z2_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z2_RitenColumn), Value, dt760_019.Z2_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z2_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z2_RitenColumn), dt760_019.Z2_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z3 through Z10 repeat the Z2 pattern. Within each accessor, the getter, the setter and
        ''' the bolNegative overload must all name the same column. A slip to a neighbouring column
        ''' still compiles but reads or writes the wrong value.
        ''' </summary>
        Public Property Z3_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z3_SommeColumn), dt760_019.Z3_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z3_SommeColumn), Value, dt760_019.Z3_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z3_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z3_SommeColumn), dt760_019.Z3_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z3_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z3_AliColumn), dt760_019.Z3_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z3_AliColumn), Value, dt760_019.Z3_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z3_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z3_AliColumn), dt760_019.Z3_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z3_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z3_RitenColumn), dt760_019.Z3_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z3_RitenColumn), Value, dt760_019.Z3_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z3_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z3_RitenColumn), dt760_019.Z3_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z4_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z4_SommeColumn), dt760_019.Z4_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z4_SommeColumn), Value, dt760_019.Z4_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z4_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z4_SommeColumn), dt760_019.Z4_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z4_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z4_AliColumn), dt760_019.Z4_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z4_AliColumn), Value, dt760_019.Z4_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z4_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z4_AliColumn), dt760_019.Z4_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z4_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z4_RitenColumn), dt760_019.Z4_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z4_RitenColumn), Value, dt760_019.Z4_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z4_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z4_RitenColumn), dt760_019.Z4_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z5_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z5_SommeColumn), dt760_019.Z5_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z5_SommeColumn), Value, dt760_019.Z5_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z5_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z5_SommeColumn), dt760_019.Z5_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z5_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z5_AliColumn), dt760_019.Z5_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z5_AliColumn), Value, dt760_019.Z5_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z5_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z5_AliColumn), dt760_019.Z5_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z5_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z5_RitenColumn), dt760_019.Z5_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z5_RitenColumn), Value, dt760_019.Z5_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z5_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z5_RitenColumn), dt760_019.Z5_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z6_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z6_SommeColumn), dt760_019.Z6_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z6_SommeColumn), Value, dt760_019.Z6_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z6_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z6_SommeColumn), dt760_019.Z6_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z6_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z6_AliColumn), dt760_019.Z6_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z6_AliColumn), Value, dt760_019.Z6_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z6_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z6_AliColumn), dt760_019.Z6_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z6_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z6_RitenColumn), dt760_019.Z6_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z6_RitenColumn), Value, dt760_019.Z6_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z6_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z6_RitenColumn), dt760_019.Z6_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z7_SommeColumn), dt760_019.Z7_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z7_SommeColumn), Value, dt760_019.Z7_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As with every overload of this kind, the property is read-only, so writes always
                ' go through the plain Z7_Somme property.
                Return GetFieldDec(MyBase.Item(dt760_019.Z7_SommeColumn), dt760_019.Z7_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z7_AliColumn), dt760_019.Z7_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z7_AliColumn), Value, dt760_019.Z7_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z7_AliColumn), dt760_019.Z7_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z7_RitenColumn), dt760_019.Z7_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z7_RitenColumn), Value, dt760_019.Z7_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z7_RitenColumn), dt760_019.Z7_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z8_SommeColumn), dt760_019.Z8_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z8_SommeColumn), Value, dt760_019.Z8_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z8_SommeColumn), dt760_019.Z8_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z8_AliColumn), dt760_019.Z8_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z8_AliColumn), Value, dt760_019.Z8_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z8_AliColumn), dt760_019.Z8_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z8_RitenColumn), dt760_019.Z8_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z8_RitenColumn), Value, dt760_019.Z8_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z8_RitenColumn), dt760_019.Z8_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z9_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z9_SommeColumn), dt760_019.Z9_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z9_SommeColumn), Value, dt760_019.Z9_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z9_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z9_SommeColumn), dt760_019.Z9_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z9_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z9_AliColumn), dt760_019.Z9_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z9_AliColumn), Value, dt760_019.Z9_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z9_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z9_AliColumn), dt760_019.Z9_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z9_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z9_RitenColumn), dt760_019.Z9_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z9_RitenColumn), Value, dt760_019.Z9_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z9_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z9_RitenColumn), dt760_019.Z9_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z10_Somme() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z10_SommeColumn), dt760_019.Z10_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z10_SommeColumn), Value, dt760_019.Z10_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z10_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Z10 follows the same pair as the lower triples, which means reading through this
                ' overload never changes the stored value.
                Return GetFieldDec(MyBase.Item(dt760_019.Z10_SommeColumn), dt760_019.Z10_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z10_Ali() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z10_AliColumn), dt760_019.Z10_AliColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z10_AliColumn), Value, dt760_019.Z10_AliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z10_Ali(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z10_AliColumn), dt760_019.Z10_AliColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z10_Riten() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z10_RitenColumn), dt760_019.Z10_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z10_RitenColumn), Value, dt760_019.Z10_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z10_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z10_RitenColumn), dt760_019.Z10_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting any of the Z..._Riten properties does not update F_TotRit, so callers must write
        ''' the total themselves.
        ''' </summary>
        Public Property F_TotRit() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.F_TotRitColumn), dt760_019.F_TotRitColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.F_TotRitColumn), Value, dt760_019.F_TotRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F_TotRit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.F_TotRitColumn), dt760_019.F_TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F_TotVer() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.F_TotVerColumn), dt760_019.F_TotVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.F_TotVerColumn), Value, dt760_019.F_TotVerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F_TotVer(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.F_TotVerColumn), dt760_019.F_TotVerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z30() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z30Column), dt760_019.Z30Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z30Column), Value, dt760_019.Z30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z30(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z30Column), dt760_019.Z30Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z31c1 to Z31c6 share one accessor pattern. Each is a plain decimal with no check on
        ''' bridator value.
        ''' </summary>
        Public Property Z31c1() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c1Column), dt760_019.Z31c1Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z31c1Column), Value, dt760_019.Z31c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z31c1(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The overload reads the value stored by Z31c1 above, passing bolNegative on to
                ' GetFieldDec.
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c1Column), dt760_019.Z31c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z31c2() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c2Column), dt760_019.Z31c2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z31c2Column), Value, dt760_019.Z31c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z31c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c2Column), dt760_019.Z31c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z31c3() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c3Column), dt760_019.Z31c3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z31c3Column), Value, dt760_019.Z31c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z31c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c3Column), dt760_019.Z31c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z31c4() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c4Column), dt760_019.Z31c4Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z31c4Column), Value, dt760_019.Z31c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z31c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c4Column), dt760_019.Z31c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z31c5() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c5Column), dt760_019.Z31c5Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z31c5Column), Value, dt760_019.Z31c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z31c5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c5Column), dt760_019.Z31c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z31c6() As Decimal
            Get
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c6Column), dt760_019.Z31c6Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(MyBase.Item(dt760_019.Z31c6Column), Value, dt760_019.Z31c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z31c6(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Z31c6 is the last decimal accessor pair. The Int16 and Int32 properties below
                ' have no bolNegative overload.
                Return GetFieldDec(MyBase.Item(dt760_019.Z31c6Column), dt760_019.Z31c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NumProF() As Int16
            Get
                ' NumProF has no list check, so any Int16 from -32768 to 32767 is handed to
                ' SetField.
                Return GetFieldShort(MyBase.Item(dt760_019.NumProFColumn), dt760_019.NumProFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(MyBase.Item(dt760_019.NumProFColumn), Value, dt760_019.NumProFColumn.ColumnName)
            End Set
        End Property

        Public Property EveEcc() As Int16
            Get
                Return GetFieldShort(MyBase.Item(dt760_019.EveEccColumn), dt760_019.EveEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is an exact match against the entries of "0|1|2|99". A value not
                ' among them only raises a message
                ' box. Nothing is stored, no exception is thrown and the caller is not told,
                ' so the previous value stays in the row.
                If Not "0|1|2|99".Split("|"c).Contains(Value.ToString) Then
                    ' With Value = 9, Split gives "0", "1", "2" and "99", and "9" equals none of
                    ' them. The value ends up here even though "9" is a substring of "99". Values
                    ' 2 and 99 reach SetField.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EveEcc della tabella 760_019", Value.ToString))
                Else
                    SetField(MyBase.Item(dt760_019.EveEccColumn), Value, dt760_019.EveEccColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Changing Sys_NumArc on a row already in the table changes bridator key. It throws if
        ''' another row already has the same four key values.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(MyBase.Item(dt760_019.Sys_NumArcColumn), dt760_019.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(MyBase.Item(dt760_019.Sys_NumArcColumn), Value, dt760_019.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                ' Reading returns the number the autoincrement counter assigned when the row was
                ' created, unless it has been overwritten since.
                Return GetFieldInt(MyBase.Item(dt760_019.Sys_IdentityColumn), dt760_019.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' The setter can overwrite the autoincrement value. The table has no unique
                ' constraint on Sys_Identity, so two rows can end up with the same number.
                SetField(MyBase.Item(dt760_019.Sys_IdentityColumn), Value, dt760_019.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must hold a value before the row is added, because bridator column does not
        ''' allow null.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(MyBase.Item(dt760_019.Sys_NumDicColumn), dt760_019.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Any Int32, including 0, satisfies the non-null rule that Rows.Add checks for
                ' this column.
                SetField(MyBase.Item(dt760_019.Sys_NumDicColumn), Value, dt760_019.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class 'End Of DataRow Class

#End Region

End Class
