' Defines a typed DataSet that holds a single table named 760_166, whose columns are reached
' through DataColumn fields cached inside the nested table class. A new set gets its table from
' InitClass. A deserialized set instead rebuilds its tables from the XML schema stored in the
' serialization info, merges that schema in, and then runs InitVars so the cached fields point at
' the live table and columns. Clone follows the same rule by calling InitVars on the copy. Any
' step that replaces the table collection must be followed by InitVars, because the _760_166
' property returns only the cached field and never looks the table up again.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class ds760_166
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the 760_166 table, returned by the _760_166 property. It is set by
    ''' InitClass for a new set and by InitVars after deserialization or cloning. It stays Nothing
    ''' when a loaded schema has no table by that name.
    ''' </summary>
    Private dt760_166 As _760_166DataTable

    ''' <summary>
    ''' Runs InitClass, so a set built this way always starts with one freshly built 760_166 table
    ''' and constraints enforced.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: the schema is restored first, and the row data is read only at
    ''' the end, so the data always lands in tables that already have their columns.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue raises a SerializationException if the info has no XmlSchema entry at all. The
        ' Nothing test below handles only an entry that is present but empty.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If strSchema IsNot Nothing Then
            ' A scratch DataSet parses the schema text, so its tables can be inspected and merged
            ' before this set is touched.
            Dim ds As New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' Only a table with exactly this name gets the typed class. Any other table in the
            ' schema arrives through the Merge below as a plain DataTable.
            If ds.Tables("760_166") IsNot Nothing Then
                ' The table constructor used here copies only the table name. Bridator columns are
                ' added by the Merge below, so the column fields are not usable until InitVars
                ' has run.
                Me.Tables.Add(New _760_166DataTable(ds.Tables("760_166")))
            End If
            ' The set name and the constraint setting come from the serialized schema rather than
            ' the defaults in InitClass, so a set serialized with constraints off deserializes
            ' with them off.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, the Merge copies every
            ' table, column and constraint from the scratch schema into this set. This is how the
            ' typed table added above receives its columns.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Run earlier, every column field would be Nothing because the
            ' columns do not exist yet.
            InitVars()
        Else
            ' With no schema in the info, the set falls back to the same layout as the public
            ' constructor.
            InitClass()
        End If
        ' Standard DataSet step that reads the serialized rows into the tables built above. It
        ' depends on the table and column names matching those in the stored schema.
        GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name, then lets the table re-bind its column fields. Both
    ''' the deserialization constructor and Clone call it after the table collection has been
    ''' rebuilt.
    ''' </summary>
    Friend Sub InitVars()
        ' CType succeeds when the table is absent, leaving the field Nothing. It raises an
        ' InvalidCastException if a table named 760_166 exists but is not a _760_166DataTable.
        dt760_166 = CType(Me.Tables("760_166"), _760_166DataTable)
        ' When the table is absent, the column fields are simply not refreshed, and callers of
        ' _760_166 receive Nothing.
        If dt760_166 IsNot Nothing Then dt760_166.InitVars()
    End Sub

    ''' <summary>
    ''' Layout for a set that is not being deserialized: fixed name, constraints on, and one typed
    ''' table built by the table's parameterless constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_166"
        Me.EnforceConstraints = True
        dt760_166 = New _760_166DataTable()
        ' The same instance is both cached and added to the collection, so the property and
        ' Tables("760_166") return one object.
        Me.Tables.Add(dt760_166)
    End Sub

    ''' <summary>
    ''' Returning False tells designer serialization not to persist the Tables collection.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Likewise keeps the Relations collection out of designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type. Object.Equals on Type objects does not match base
    ''' or derived types, and the first match in collection order is returned.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        For Each dt As DataTable In Me.Tables
            ' Object.Equals(dt.GetType, Nothing) is False, so passing Nothing for objtype falls
            ' through to the Nothing result.
            If Object.Equals(dt.GetType, objtype) Then
                ' The cast raises an InvalidCastException when objtype names a table class that
                ' does not derive from DataTableBase, such as a plain DataTable found in the
                ' collection.
                Return CType(dt, DataTableBase)
            End If
        Next
        ' Reached when no table has exactly that type, for example when the set holds only plain
        ' DataTables.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without looking in Tables. If the table is removed or replaced, the
    ''' property keeps returning the old object until InitVars runs again.
    ''' </summary>
    Public ReadOnly Property _760_166() As _760_166DataTable
        Get
            Return dt760_166
        End Get
    End Property

    ''' <summary>
    ''' The base Clone returns a new ds760_166 whose table collection has been rebuilt from this
    ''' set's schema. InitVars points the clone's cached field at bridator own table, not at one it
    ''' does not contain.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' The cast holds because the base Clone creates an instance of this same runtime type.
        Dim ds As ds760_166 = CType(MyBase.Clone(), ds760_166)
        ' Without this call the clone's cached field would stay Nothing, leaving its _760_166
        ' property unusable.
        ds.InitVars()
        Return ds
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_166DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field below is filled by InitVars from the column whose name is the field name
        ''' without its dc prefix. For example, dcFLAG comes from the column FLAG and dcSys_Identity
        ''' from Sys_Identity. Adding a column therefore needs a field here, a line in InitVars, and
        ''' the same name where the table builds its columns.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcCodice As DataColumn
        Private dcDescrizione As DataColumn
        Private dcS_Base As DataColumn
        Private dcE_Base As DataColumn
        Private dcImpQuadroCompilato As DataColumn
        Private dcImpStudi As DataColumn
        Private dcFiller01 As DataColumn
        Private dcImpIresIAcc As DataColumn
        Private dcImpIresIIAcc As DataColumn
        Private dcImpIrapIAcc As DataColumn
        Private dcImpIrapIIAcc As DataColumn
        Private dcImpMaggIresIAcc As DataColumn
        Private dcImpMaggIresIIAcc As DataColumn
        Private dcImpEticaIAcc As DataColumn
        Private dcImpEticaIIAcc As DataColumn
        Private dcImpRedEstIAcc As DataColumn
        Private dcImpRedEstIIAcc As DataColumn
        Private dcImpQuadroCompCNM As DataColumn
        Private dcImpConsolidato As DataColumn
        Private dcImpTrust As DataColumn
        Private dcImpTrasparenza As DataColumn
        Private dcFiller02 As DataColumn
        Private dcFiller03 As DataColumn
        Private dcImpInvioDichRedd As DataColumn
        Private dcImpInvioDichIrap As DataColumn
        ''' <summary>
        ''' The N1 to N6 fields form six groups, each bound to the same five suffixes: Da, A,
        ''' Minimo, Massimo and Perc.
        ''' </summary>
        Private dcN1_Da As DataColumn
        Private dcN1_A As DataColumn
        Private dcN1_Minimo As DataColumn
        Private dcN1_Massimo As DataColumn
        Private dcN1_Perc As DataColumn
        Private dcN2_Da As DataColumn
        Private dcN2_A As DataColumn
        Private dcN2_Minimo As DataColumn
        Private dcN2_Massimo As DataColumn
        Private dcN2_Perc As DataColumn
        Private dcN3_Da As DataColumn
        Private dcN3_A As DataColumn
        Private dcN3_Minimo As DataColumn
        Private dcN3_Massimo As DataColumn
        Private dcN3_Perc As DataColumn
        Private dcN4_Da As DataColumn
        Private dcN4_A As DataColumn
        Private dcN4_Minimo As DataColumn
        Private dcN4_Massimo As DataColumn
        Private dcN4_Perc As DataColumn
        Private dcN5_Da As DataColumn
        Private dcN5_A As DataColumn
        Private dcN5_Minimo As DataColumn
        Private dcN5_Massimo As DataColumn
        Private dcN5_Perc As DataColumn
        Private dcN6_Da As DataColumn
        Private dcN6_A As DataColumn
        Private dcN6_Minimo As DataColumn
        Private dcN6_Massimo As DataColumn
        Private dcN6_Perc As DataColumn
        Private dcS_IC As DataColumn
        Private dcS_RF As DataColumn
        Private dcS_TR As DataColumn
        Private dcS_OP As DataColumn
        Private dcS_RJ As DataColumn
        Private dcS_TN As DataColumn
        Private dcS_GN As DataColumn
        Private dcS_GC As DataColumn
        Private dcS_PN As DataColumn
        Private dcS_CE As DataColumn
        Private dcS_RI As DataColumn
        Private dcS_RM As DataColumn
        Private dcS_RQ As DataColumn
        Private dcS_RU As DataColumn
        Private dcS_RV As DataColumn
        Private dcS_RK As DataColumn
        Private dcS_RO As DataColumn
        Private dcS_RS As DataColumn
        Private dcS_RZ As DataColumn
        Private dcS_FC As DataColumn
        Private dcS_RX As DataColumn
        Private dcS_AC As DataColumn
        Private dcS_NF As DataColumn
        Private dcS_NR As DataColumn
        Private dcS_NX As DataColumn
        Private dcS_NI As DataColumn
        Private dcS_MF As DataColumn
        Private dcS_MR As DataColumn
        Private dcS_MX As DataColumn
        Private dcS_CN As DataColumn
        Private dcS_CS As DataColumn
        Private dcS_RA As DataColumn
        Private dcS_RB As DataColumn
        Private dcS_RH As DataColumn
        Private dcS_RT As DataColumn
        Private dcS_RL As DataColumn
        Private dcS_NE As DataColumn
        Private dcS_ME As DataColumn
        Private dcS_CC As DataColumn
        Private dcS_CK As DataColumn
        Private dcS_NC As DataColumn
        Private dcS_MC As DataColumn
        Private dcS_DI As DataColumn
        Private dcS_VO As DataColumn
        Private dcS_IS As DataColumn
        Private dcS_IR As DataColumn
        Private dcS_RN As DataColumn
        Private dcS_Studi As DataColumn
        Private dcE_IE As DataColumn
        Private dcE_IK As DataColumn
        Private dcE_RA As DataColumn
        Private dcE_RB As DataColumn
        Private dcE_CE As DataColumn
        Private dcE_TR As DataColumn
        Private dcE_RC As DataColumn
        Private dcE_RD As DataColumn
        Private dcE_RE As DataColumn
        Private dcE_RF As DataColumn
        Private dcE_RG As DataColumn
        Private dcE_RS As DataColumn
        Private dcE_RH As DataColumn
        Private dcE_RI As DataColumn
        Private dcE_RK As DataColumn
        Private dcE_RL As DataColumn
        Private dcE_RM As DataColumn
        Private dcE_RO As DataColumn
        Private dcE_RQ As DataColumn
        Private dcE_RT As DataColumn
        Private dcE_RU As DataColumn
        Private dcE_RX As DataColumn
        Private dcE_RW As DataColumn
        Private dcE_RZ As DataColumn
        Private dcE_FC As DataColumn
        Private dcE_AC As DataColumn
        Private dcE_PN As DataColumn
        Private dcE_DI As DataColumn
        Private dcE_VO As DataColumn
        Private dcE_OP As DataColumn
        Private dcE_IS As DataColumn
        Private dcE_IR As DataColumn
        Private dcE_RN As DataColumn
        Private dcE_Studi As DataColumn
        Private dcRA As DataColumn
        Private dcRB As DataColumn
        Private dcMaxComp As DataColumn
        Private dcRH As DataColumn
        Private dcRL As DataColumn
        Private dcRM As DataColumn
        Private dcRO As DataColumn
        Private dcRW As DataColumn
        Private dcSoci As DataColumn
        Private dcFra_RA As DataColumn
        Private dcFra_RB As DataColumn
        Private dcFra_RH As DataColumn
        Private dcFra_RL As DataColumn
        Private dcFra_RM As DataColumn
        Private dcFra_RO As DataColumn
        Private dcFra_RW As DataColumn
        Private dcFra_Soci As DataColumn
        ''' <summary>
        ''' A second set of six groups with the same five suffixes, each name carrying an extra E_
        ''' after its group prefix.
        ''' </summary>
        Private dcN1_E_Da As DataColumn
        Private dcN1_E_A As DataColumn
        Private dcN1_E_Minimo As DataColumn
        Private dcN1_E_Massimo As DataColumn
        Private dcN1_E_Perc As DataColumn
        Private dcN2_E_Da As DataColumn
        Private dcN2_E_A As DataColumn
        Private dcN2_E_Minimo As DataColumn
        Private dcN2_E_Massimo As DataColumn
        Private dcN2_E_Perc As DataColumn
        Private dcN3_E_Da As DataColumn
        Private dcN3_E_A As DataColumn
        Private dcN3_E_Minimo As DataColumn
        Private dcN3_E_Massimo As DataColumn
        Private dcN3_E_Perc As DataColumn
        Private dcN4_E_Da As DataColumn
        Private dcN4_E_A As DataColumn
        Private dcN4_E_Minimo As DataColumn
        Private dcN4_E_Massimo As DataColumn
        Private dcN4_E_Perc As DataColumn
        Private dcN5_E_Da As DataColumn
        Private dcN5_E_A As DataColumn
        Private dcN5_E_Minimo As DataColumn
        Private dcN5_E_Massimo As DataColumn
        Private dcN5_E_Perc As DataColumn
        Private dcN6_E_Da As DataColumn
        Private dcN6_E_A As DataColumn
        Private dcN6_E_Minimo As DataColumn
        Private dcN6_E_Massimo As DataColumn
        Private dcN6_E_Perc As DataColumn
        Private dcImpInvioDichCNM As DataColumn
        Private dcImpAddIresIAcc As DataColumn
        Private dcImpAddIresIIAcc As DataColumn
        Private dcImpIVAFEIAcc As DataColumn
        Private dcImpIVAFEIIAcc As DataColumn
        Private dcImpIVIEIAcc As DataColumn
        Private dcImpIVIEIIAcc As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Builds the table with bridator own columns through InitClass. The five values set below
        ''' are identical in both constructors and must be kept in step.
        ''' </summary>
        Friend Sub New()
            ' This table name is the key the data set uses in Tables("760_166"), in bridator
            ' deserialization constructor and in InitVars.
            MyBase.New("760_166")
            ' Builds the columns before the settings below are assigned, so the settings never run
            ' against a table without its columns.
            InitClass()
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used only by the data set's deserialization constructor. The table it returns has no
        ''' columns and no valid column fields until the Merge and InitVars there have run.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is read from the schema table. Its columns, constraints and rows are
            ' not copied here.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a name the table does not have. A column missing
        ''' from a loaded schema therefore leaves bridator field Nothing rather than raising an error
        ''' here. Each name must match the column name used when the table is built.
        ''' </summary>
        Friend Sub InitVars()
            ' Each assignment is independent, so their order does not matter. Rerunning InitVars
            ' simply overwrites every field with the current column of that name.
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcCodice = Me.Columns("Codice")
            dcDescrizione = Me.Columns("Descrizione")
            dcS_Base = Me.Columns("S_Base")
            dcE_Base = Me.Columns("E_Base")
            dcImpQuadroCompilato = Me.Columns("ImpQuadroCompilato")
            dcImpStudi = Me.Columns("ImpStudi")
            dcFiller01 = Me.Columns("Filler01")
            dcImpIresIAcc = Me.Columns("ImpIresIAcc")
            dcImpIresIIAcc = Me.Columns("ImpIresIIAcc")
            dcImpIrapIAcc = Me.Columns("ImpIrapIAcc")
            dcImpIrapIIAcc = Me.Columns("ImpIrapIIAcc")
            dcImpMaggIresIAcc = Me.Columns("ImpMaggIresIAcc")
            dcImpMaggIresIIAcc = Me.Columns("ImpMaggIresIIAcc")
            dcImpEticaIAcc = Me.Columns("ImpEticaIAcc")
            dcImpEticaIIAcc = Me.Columns("ImpEticaIIAcc")
            dcImpRedEstIAcc = Me.Columns("ImpRedEstIAcc")
            dcImpRedEstIIAcc = Me.Columns("ImpRedEstIIAcc")
            dcImpQuadroCompCNM = Me.Columns("ImpQuadroCompCNM")
            dcImpConsolidato = Me.Columns("ImpConsolidato")
            dcImpTrust = Me.Columns("ImpTrust")
            dcImpTrasparenza = Me.Columns("ImpTrasparenza")
            dcFiller02 = Me.Columns("Filler02")
            dcFiller03 = Me.Columns("Filler03")
            dcImpInvioDichRedd = Me.Columns("ImpInvioDichRedd")
            dcImpInvioDichIrap = Me.Columns("ImpInvioDichIrap")
            ' The N1 to N6 lookups follow one fixed pattern per group; a group that is extended
            ' needs all five lines kept consistent with the field declarations.
            dcN1_Da = Me.Columns("N1_Da")
            dcN1_A = Me.Columns("N1_A")
            dcN1_Minimo = Me.Columns("N1_Minimo")
            dcN1_Massimo = Me.Columns("N1_Massimo")
            dcN1_Perc = Me.Columns("N1_Perc")
            dcN2_Da = Me.Columns("N2_Da")
            dcN2_A = Me.Columns("N2_A")
            dcN2_Minimo = Me.Columns("N2_Minimo")
            dcN2_Massimo = Me.Columns("N2_Massimo")
            dcN2_Perc = Me.Columns("N2_Perc")
            dcN3_Da = Me.Columns("N3_Da")
            dcN3_A = Me.Columns("N3_A")
            dcN3_Minimo = Me.Columns("N3_Minimo")
            dcN3_Massimo = Me.Columns("N3_Massimo")
            dcN3_Perc = Me.Columns("N3_Perc")
            dcN4_Da = Me.Columns("N4_Da")
            dcN4_A = Me.Columns("N4_A")
            dcN4_Minimo = Me.Columns("N4_Minimo")
            dcN4_Massimo = Me.Columns("N4_Massimo")
            dcN4_Perc = Me.Columns("N4_Perc")
            dcN5_Da = Me.Columns("N5_Da")
            dcN5_A = Me.Columns("N5_A")
            dcN5_Minimo = Me.Columns("N5_Minimo")
            dcN5_Massimo = Me.Columns("N5_Massimo")
            dcN5_Perc = Me.Columns("N5_Perc")
            dcN6_Da = Me.Columns("N6_Da")
            dcN6_A = Me.Columns("N6_A")
            dcN6_Minimo = Me.Columns("N6_Minimo")
            dcN6_Massimo = Me.Columns("N6_Massimo")
            dcN6_Perc = Me.Columns("N6_Perc")
            ' Lookups for the columns named with an S_ prefix, in the same order as their field
            ' declarations.
            dcS_IC = Me.Columns("S_IC")
            dcS_RF = Me.Columns("S_RF")
            dcS_TR = Me.Columns("S_TR")
            dcS_OP = Me.Columns("S_OP")
            dcS_RJ = Me.Columns("S_RJ")
            dcS_TN = Me.Columns("S_TN")
            dcS_GN = Me.Columns("S_GN")
            dcS_GC = Me.Columns("S_GC")
            dcS_PN = Me.Columns("S_PN")
            dcS_CE = Me.Columns("S_CE")
            dcS_RI = Me.Columns("S_RI")
            dcS_RM = Me.Columns("S_RM")
            dcS_RQ = Me.Columns("S_RQ")
            dcS_RU = Me.Columns("S_RU")
            dcS_RV = Me.Columns("S_RV")
            dcS_RK = Me.Columns("S_RK")
            dcS_RO = Me.Columns("S_RO")
            dcS_RS = Me.Columns("S_RS")
            dcS_RZ = Me.Columns("S_RZ")
            dcS_FC = Me.Columns("S_FC")
            dcS_RX = Me.Columns("S_RX")
            dcS_AC = Me.Columns("S_AC")
            dcS_NF = Me.Columns("S_NF")
            dcS_NR = Me.Columns("S_NR")
            dcS_NX = Me.Columns("S_NX")
            dcS_NI = Me.Columns("S_NI")
            dcS_MF = Me.Columns("S_MF")
            dcS_MR = Me.Columns("S_MR")
            dcS_MX = Me.Columns("S_MX")
            dcS_CN = Me.Columns("S_CN")
            dcS_CS = Me.Columns("S_CS")
            dcS_RA = Me.Columns("S_RA")
            dcS_RB = Me.Columns("S_RB")
            dcS_RH = Me.Columns("S_RH")
            dcS_RT = Me.Columns("S_RT")
            dcS_RL = Me.Columns("S_RL")
            dcS_NE = Me.Columns("S_NE")
            dcS_ME = Me.Columns("S_ME")
            dcS_CC = Me.Columns("S_CC")
            dcS_CK = Me.Columns("S_CK")
            dcS_NC = Me.Columns("S_NC")
            dcS_MC = Me.Columns("S_MC")
            dcS_DI = Me.Columns("S_DI")
            dcS_VO = Me.Columns("S_VO")
            dcS_IS = Me.Columns("S_IS")
            dcS_IR = Me.Columns("S_IR")
            dcS_RN = Me.Columns("S_RN")
            dcS_Studi = Me.Columns("S_Studi")
            ' Lookups for the columns named with an E_ prefix. The set of codes differs from the
            ' S_ block, so the two lists cannot be derived from each other.
            dcE_IE = Me.Columns("E_IE")
            dcE_IK = Me.Columns("E_IK")
            dcE_RA = Me.Columns("E_RA")
            dcE_RB = Me.Columns("E_RB")
            dcE_CE = Me.Columns("E_CE")
            dcE_TR = Me.Columns("E_TR")
            dcE_RC = Me.Columns("E_RC")
            dcE_RD = Me.Columns("E_RD")
            dcE_RE = Me.Columns("E_RE")
            dcE_RF = Me.Columns("E_RF")
            dcE_RG = Me.Columns("E_RG")
            dcE_RS = Me.Columns("E_RS")
            dcE_RH = Me.Columns("E_RH")
            dcE_RI = Me.Columns("E_RI")
            dcE_RK = Me.Columns("E_RK")
            dcE_RL = Me.Columns("E_RL")
            dcE_RM = Me.Columns("E_RM")
            dcE_RO = Me.Columns("E_RO")
            dcE_RQ = Me.Columns("E_RQ")
            dcE_RT = Me.Columns("E_RT")
            dcE_RU = Me.Columns("E_RU")
            dcE_RX = Me.Columns("E_RX")
            dcE_RW = Me.Columns("E_RW")
            dcE_RZ = Me.Columns("E_RZ")
            dcE_FC = Me.Columns("E_FC")
            dcE_AC = Me.Columns("E_AC")
            dcE_PN = Me.Columns("E_PN")
            dcE_DI = Me.Columns("E_DI")
            dcE_VO = Me.Columns("E_VO")
            dcE_OP = Me.Columns("E_OP")
            dcE_IS = Me.Columns("E_IS")
            dcE_IR = Me.Columns("E_IR")
            dcE_RN = Me.Columns("E_RN")
            dcE_Studi = Me.Columns("E_Studi")
            ' Two-letter names without a prefix, plus MaxComp and Soci, bound one by one.
            dcRA = Me.Columns("RA")
            dcRB = Me.Columns("RB")
            dcMaxComp = Me.Columns("MaxComp")
            dcRH = Me.Columns("RH")
            dcRL = Me.Columns("RL")
            dcRM = Me.Columns("RM")
            dcRO = Me.Columns("RO")
            dcRW = Me.Columns("RW")
            dcSoci = Me.Columns("Soci")
            ' The Fra_ lookups repeat the codes of the block above with that prefix added,
            ' including Fra_Soci for Soci but nothing for MaxComp.
            dcFra_RA = Me.Columns("Fra_RA")
            dcFra_RB = Me.Columns("Fra_RB")
            dcFra_RH = Me.Columns("Fra_RH")
            dcFra_RL = Me.Columns("Fra_RL")
            dcFra_RM = Me.Columns("Fra_RM")
            dcFra_RO = Me.Columns("Fra_RO")
            dcFra_RW = Me.Columns("Fra_RW")
            dcFra_Soci = Me.Columns("Fra_Soci")
            ' Bindings for the second set of six range groups, whose column names carry the extra
            ' E_ after the group prefix.
            dcN1_E_Da = Me.Columns("N1_E_Da")
            dcN1_E_A = Me.Columns("N1_E_A")
            dcN1_E_Minimo = Me.Columns("N1_E_Minimo")
            dcN1_E_Massimo = Me.Columns("N1_E_Massimo")
            dcN1_E_Perc = Me.Columns("N1_E_Perc")
            dcN2_E_Da = Me.Columns("N2_E_Da")
            dcN2_E_A = Me.Columns("N2_E_A")
            dcN2_E_Minimo = Me.Columns("N2_E_Minimo")
            dcN2_E_Massimo = Me.Columns("N2_E_Massimo")
            dcN2_E_Perc = Me.Columns("N2_E_Perc")
            dcN3_E_Da = Me.Columns("N3_E_Da")
            dcN3_E_A = Me.Columns("N3_E_A")
            dcN3_E_Minimo = Me.Columns("N3_E_Minimo")
            dcN3_E_Massimo = Me.Columns("N3_E_Massimo")
            dcN3_E_Perc = Me.Columns("N3_E_Perc")
            dcN4_E_Da = Me.Columns("N4_E_Da")
            dcN4_E_A = Me.Columns("N4_E_A")
            dcN4_E_Minimo = Me.Columns("N4_E_Minimo")
            dcN4_E_Massimo = Me.Columns("N4_E_Massimo")
            dcN4_E_Perc = Me.Columns("N4_E_Perc")
            dcN5_E_Da = Me.Columns("N5_E_Da")
            dcN5_E_A = Me.Columns("N5_E_A")
            dcN5_E_Minimo = Me.Columns("N5_E_Minimo")
            dcN5_E_Massimo = Me.Columns("N5_E_Massimo")
            dcN5_E_Perc = Me.Columns("N5_E_Perc")
            dcN6_E_Da = Me.Columns("N6_E_Da")
            dcN6_E_A = Me.Columns("N6_E_A")
            dcN6_E_Minimo = Me.Columns("N6_E_Minimo")
            dcN6_E_Massimo = Me.Columns("N6_E_Massimo")
            dcN6_E_Perc = Me.Columns("N6_E_Perc")
            ' The remaining Imp columns that were not bound in the first block.
            dcImpInvioDichCNM = Me.Columns("ImpInvioDichCNM")
            dcImpAddIresIAcc = Me.Columns("ImpAddIresIAcc")
            dcImpAddIresIIAcc = Me.Columns("ImpAddIresIIAcc")
            dcImpIVAFEIAcc = Me.Columns("ImpIVAFEIAcc")
            dcImpIVAFEIIAcc = Me.Columns("ImpIVAFEIIAcc")
            dcImpIVIEIAcc = Me.Columns("ImpIVIEIAcc")
            dcImpIVIEIIAcc = Me.Columns("ImpIVIEIIAcc")
            ' A missing Sys_Identity column leaves this field Nothing, like every other lookup
            ' here, rather than raising an error.
            dcSys_Identity = Me.Columns("Sys_Identity")
        End Sub
    End Class

End Class
