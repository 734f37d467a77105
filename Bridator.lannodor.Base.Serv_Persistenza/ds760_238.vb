' Defines a typed ADO.NET data set with one table, 760_238, plus a nested typed table class and
' typed row class that expose every column as a strongly typed field and property. A new set gets
' its table, columns and primary key from the InitClass methods. A set read back from
' serialization works differently: it reads a schema string, wraps the table the schema names,
' merges the schema in and only then binds the column fields through InitVars, so InitVars must
' run after the columns exist. The table keeps one field per column, and each row keeps a typed
' reference to its table and reads or writes through those fields using helpers inherited from
' DataRowBase. Clone on either the set or the table rebinds the fields to the copy.
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the set be written by the .NET formatters. Reading it back goes through the
''' protected constructor that takes SerializationInfo, because DataSet implements ISerializable.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_238
    Inherits DataSetBase

    ''' <summary>
    ''' Cached, typed reference to the table, so the _760_238 property can return it without a
    ''' lookup in Tables. InitClass sets it for a new set, and InitVars resets it after
    ''' deserialization or Clone. It stays Nothing when a deserialized schema had no table named
    ''' 760_238.
    ''' </summary>
    Private dt760_238 As _760_238DataTable

#Region "New"

    ''' <summary>
    ''' This builds the set with bridator one table and every column and the key already defined.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        ' InitClass is what gives a new set its table. Without it the set would have no tables,
        ' and both the _760_238 property and GetTabellaByType would return Nothing.
        Me.InitClass()

    End Sub

    ''' <summary>
    ''' Runs when a serialized set is read back. There is no explicit MyBase call, so VB runs the
    ''' base's parameterless constructor first, and this body then restores the schema and the data
    ''' itself.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

        ' GetValue throws SerializationException if the stream has no XmlSchema entry at all. Only
        ' an entry that holds Nothing leads to the Else branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

        If Not (strSchema Is Nothing) Then

            ' A scratch DataSet receives the schema, so its table definition, name and settings
            ' can be read without touching this set's Tables. Only the schema is read into it, so
            ' it holds no rows.
            Dim ds As New DataSet()
            ' ReadXmlSchema builds tables, columns and constraints from the text. After
            ' deserialization, the typed table's key and column types are therefore those recorded
            ' in the stream, not those written in the table's InitClass.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed constructor used here copies only the table name, so at this point the
            ' typed table has no columns. If the schema has no table of this name, nothing is
            ' added here, and InitVars below leaves the cached field Nothing.
            If Not (ds.Tables("760_238") Is Nothing) Then _
                Me.Tables.Add(New _760_238DataTable(ds.Tables("760_238")))

            ' The set's name and bridator EnforceConstraints value come from the serialized schema, not
            ' from InitClass. A set serialized with constraints switched off therefore comes back
            ' with them off, and duplicate keys are not caught until they are switched on again.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge fills the still-empty typed table, which it matches by name.
            ' MissingSchemaAction.Add copies every column and constraint from the scratch set, and
            ' any table this set lacks is added as a plain DataTable. The scratch set has no rows,
            ' so only schema moves here, and the False for preserveChanges has no rows to act on.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to come after Merge, because only then do the columns exist for the
            ' typed table to bind its fields to. Called earlier, every column field would be set
            ' to Nothing.
            Me.InitVars()

        Else

            ' With no schema in the stream, the set is built the same way as by the public
            ' constructor, and the row data is still read below.
            Me.InitClass()

        End If

        ' GetSerializationData is the DataSet method that reads the serialized table data from
        ' info. Rows therefore arrive only after the schema and the column fields are in place. It
        ' runs on both branches.
        Me.GetSerializationData(info, context)

    End Sub

#End Region

#Region "InitVars/initClass"

    ''' <summary>
    ''' Rebinds the cached table field, and through the table every column field, to whatever table
    ''' named 760_238 currently sits in Tables. Clone and the deserialization constructor call it
    ''' after a different table object has been put in place. If a table of that name exists but is
    ''' not a _760_238DataTable, the CType throws InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars()

        dt760_238 = CType(Me.Tables("760_238"), _760_238DataTable)

        ' A missing table is tolerated: the field stays Nothing and no column fields are bound.
        If Not dt760_238 Is Nothing Then _
            dt760_238.InitVars()

    End Sub

    ''' <summary>
    ''' This sets up a fresh set. It gives the set bridator name, switches on constraint checking and
    ''' adds the single typed table.
    ''' </summary>
    Private Sub InitClass()

        ' The name is fixed here for a new set. A deserialized set takes its name from the stream
        ' instead, so the two can differ.
        Me.DataSetName = "ds760_238"
        ' With constraint checking on, the primary key built in the table's InitClass is enforced
        ' from the first row added.
        Me.EnforceConstraints = True

        ' The parameterless table constructor runs the table's InitClass, so the table already has
        ' all its columns and its primary key before it is added to the set.
        dt760_238 = New _760_238DataTable()
        Me.Tables.Add(dt760_238)

    End Sub

#End Region

#Region "ShouldSerialize"

    ''' <summary>
    ''' Both overrides return False, reporting that Tables and Relations need not be persisted as
    ''' properties, because the constructors rebuild the table themselves. No relations are created
    ''' anywhere in this set.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

    ''' <summary>
    ''' Walks Tables in collection order and returns the first table whose runtime type is exactly
    ''' objtype. For example, GetType(_760_238DataTable) returns the typed table, while
    ''' GetType(DataTableBase) returns Nothing, because no table's own type is the base class.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim t As DataTable

        'Begin the loop on tables
        For Each t In Me.Tables

            ' Equals on two Type values is an identity test, so a table whose type derives from
            ' objtype does not count as a match.
            If Equals(t.GetType, objtype) Then
                ' The cast fails only when objtype is a table type not derived from DataTableBase
                ' and such a table is present. One case is GetType(DataTable) after the
                ' deserialization Merge has added a plain table, which throws
                ' InvalidCastException.
                Return CType(t, DataTableBase)
            End If

        Next

        ' Reached when the set is empty or when no table has exactly the requested type.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking in Tables, so its value is current only once
    ''' InitClass or InitVars has run. After a deserialization without this table it returns
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property _760_238() As _760_238DataTable
        Get
            Return dt760_238
        End Get
    End Property

#Region "Clone"

    Public Overrides Function Clone() As DataSet
        ' The CType relies on the base Clone creating an instance of this same type. The copy
        ' carries the schema but no rows.
        Dim cln As ds760_238 = CType(MyBase.Clone, ds760_238)

        ' InitVars binds the copy's cached table field, and that table's column fields, to the
        ' table now inside the copy. Only then does typed access on the copy read its own columns.
        cln.InitVars()
        Return cln

    End Function

#End Region

    ''' <summary>
    ''' This is the typed table for one section. Bridator rows are keyed by ChiavePadre, ChiaveCustom and
    ''' Sys_NumArc, and Sys_Identity numbers them automatically. The debugger steps over bridator members
    ''' instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_238DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column field holds the DataColumn that the matching property hands out and that
        ''' every row property reads through. InitClass sets them all for a new table, and InitVars
        ''' sets them for a table whose columns came from elsewhere. A field left Nothing breaks
        ''' each row property that uses it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn

        ''' <summary>
        ''' The two string columns below carry the PK extended property. Together with Sys_NumArc
        ''' they make up the table's primary key.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn

        ''' <summary>
        ''' Every field from here down to MX24Ded is a numeric column. Calc_MX and the four NumSez
        ''' columns are Int16, and all the others are Int64.
        ''' </summary>
        Private dcCalc_MX As DataColumn
        Private dcMX1_DaGN As DataColumn
        Private dcMX1_DaGC As DataColumn
        Private dcMX1_DaGNErog As DataColumn
        Private dcMX1_DaGCErog As DataColumn
        Private dcMX1TotAltriOneri As DataColumn
        Private dcMX1TotErog As DataColumn
        Private dcMX2_DaGN3 As DataColumn
        Private dcMX2_DaGC3 As DataColumn
        Private dcMX2 As DataColumn
        Private dcMX3_DaGN As DataColumn
        Private dcMX3_DaGC As DataColumn
        Private dcMX3 As DataColumn
        Private dcMX4_DaGN As DataColumn
        Private dcMX4_DaGC As DataColumn
        Private dcMX4_DaGNc2 As DataColumn
        Private dcMX4_DaGCc2 As DataColumn
        Private dcMX4 As DataColumn
        Private dcMX5_DaGN As DataColumn
        Private dcMX5_DaGC As DataColumn
        Private dcMX4_Abruzzo As DataColumn
        Private dcMX5 As DataColumn
        Private dcMX6_DaRX As DataColumn
        Private dcMX6 As DataColumn
        Private dcMX7Grup As DataColumn
        Private dcMX7Prec As DataColumn
        Private dcMX7Tot As DataColumn
        Private dcMX7Saldo As DataColumn
        Private dcMX7Acconto As DataColumn
        Private dcMX7IRES As DataColumn
        Private dcMX7Cred As DataColumn
        Private dcMX8_DaGN As DataColumn
        Private dcMX8_DaGC As DataColumn
        Private dcMX8_GN21 As DataColumn
        Private dcMX8_GC21 As DataColumn
        Private dcMX8EccUtil As DataColumn
        Private dcMX8IAcc As DataColumn
        Private dcMX8IIAcc As DataColumn
        Private dcMX24 As DataColumn
        Private dcMX25Ded As DataColumn
        Private dcMX25StartupSoc As DataColumn
        Private dcMX26Det As DataColumn
        Private dcNumSezI As DataColumn
        Private dcNumSezII As DataColumn
        Private dcNumSezIII As DataColumn
        Private dcNumSezIV As DataColumn
        Private dcMX1_DaGNErog_Ires As DataColumn
        Private dcMX1_DaGCErog_Ires As DataColumn
        Private dcMX3_DaGN_Ires As DataColumn
        Private dcMX3_DaGC_Ires As DataColumn
        Private dcMX3_Ires As DataColumn
        Private dcMX24_Ires As DataColumn
        Private dcMX25_Ires As DataColumn
        Private dcMX25StartupSoc_Ires As DataColumn
        Private dcMX26Det_Ires As DataColumn
        Private dcMX4_DaGNc3 As DataColumn
        Private dcMX4_DaGCc3 As DataColumn
        Private dcMX4_AlloggiSoc As DataColumn
        Private dcMX8_GN21RecImpSos As DataColumn
        Private dcMX8_GC21RecImpSos As DataColumn
        Private dcMX8RecImpSos As DataColumn
        Private dcMX24Ded As DataColumn
        ''' <summary>
        ''' The three Sys columns come last: Sys_NumArc completes the primary key, Sys_Identity
        ''' numbers rows automatically, and Sys_NumDic must always hold a value.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds a table ready for use. InitClass adds the columns and the key first, then the
        ''' values common to every instance are assigned to properties defined in DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_238")
            Me.InitClass()
            ' These literal settings are repeated word for word in the other constructor. Changing
            ' one set without the other makes deserialized tables carry different settings from
            ' newly built ones.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Called from the set's deserialization constructor. It takes only the name of the given
        ''' table: it adds no columns, copies no rows and does not run InitClass. Columns reach this
        ''' table through the set's Merge, and InitVars must run afterwards to bind the fields.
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
        ''' Each field is bound to the column of the same name. Any name with no matching column
        ''' leaves bridator field Nothing, and the row property that uses that field then throws when
        ''' read or written. The names here must match those created in InitClass character for
        ''' character.
        ''' </summary>
        Friend Sub InitVars()

            ' The DataColumnCollection indexer returns Nothing for an unknown name instead of
            ' throwing. A name mismatch here therefore shows up only later, when a row property is
            ' used.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_MX = MyBase.Columns("Calc_MX")
            dcMX1_DaGN = MyBase.Columns("MX1_DaGN")
            dcMX1_DaGC = MyBase.Columns("MX1_DaGC")
            dcMX1_DaGNErog = MyBase.Columns("MX1_DaGNErog")
            dcMX1_DaGCErog = MyBase.Columns("MX1_DaGCErog")
            dcMX1TotAltriOneri = MyBase.Columns("MX1TotAltriOneri")
            dcMX1TotErog = MyBase.Columns("MX1TotErog")
            dcMX2_DaGN3 = MyBase.Columns("MX2_DaGN3")
            dcMX2_DaGC3 = MyBase.Columns("MX2_DaGC3")
            dcMX2 = MyBase.Columns("MX2")
            dcMX3_DaGN = MyBase.Columns("MX3_DaGN")
            dcMX3_DaGC = MyBase.Columns("MX3_DaGC")
            dcMX3 = MyBase.Columns("MX3")
            dcMX4_DaGN = MyBase.Columns("MX4_DaGN")
            dcMX4_DaGC = MyBase.Columns("MX4_DaGC")
            dcMX4_DaGNc2 = MyBase.Columns("MX4_DaGNc2")
            dcMX4_DaGCc2 = MyBase.Columns("MX4_DaGCc2")
            dcMX4 = MyBase.Columns("MX4")
            dcMX5_DaGN = MyBase.Columns("MX5_DaGN")
            dcMX5_DaGC = MyBase.Columns("MX5_DaGC")
            dcMX4_Abruzzo = MyBase.Columns("MX4_Abruzzo")
            dcMX5 = MyBase.Columns("MX5")
            dcMX6_DaRX = MyBase.Columns("MX6_DaRX")
            dcMX6 = MyBase.Columns("MX6")
            dcMX7Grup = MyBase.Columns("MX7Grup")
            dcMX7Prec = MyBase.Columns("MX7Prec")
            dcMX7Tot = MyBase.Columns("MX7Tot")
            dcMX7Saldo = MyBase.Columns("MX7Saldo")
            dcMX7Acconto = MyBase.Columns("MX7Acconto")
            dcMX7IRES = MyBase.Columns("MX7IRES")
            dcMX7Cred = MyBase.Columns("MX7Cred")
            dcMX8_DaGN = MyBase.Columns("MX8_DaGN")
            dcMX8_DaGC = MyBase.Columns("MX8_DaGC")
            dcMX8_GN21 = MyBase.Columns("MX8_GN21")
            dcMX8_GC21 = MyBase.Columns("MX8_GC21")
            dcMX8EccUtil = MyBase.Columns("MX8EccUtil")
            dcMX8IAcc = MyBase.Columns("MX8IAcc")
            dcMX8IIAcc = MyBase.Columns("MX8IIAcc")
            dcMX24 = MyBase.Columns("MX24")
            dcMX25Ded = MyBase.Columns("MX25Ded")
            dcMX25StartupSoc = MyBase.Columns("MX25StartupSoc")
            dcMX26Det = MyBase.Columns("MX26Det")
            dcNumSezI = MyBase.Columns("NumSezI")
            dcNumSezII = MyBase.Columns("NumSezII")
            dcNumSezIII = MyBase.Columns("NumSezIII")
            dcNumSezIV = MyBase.Columns("NumSezIV")
            dcMX1_DaGNErog_Ires = MyBase.Columns("MX1_DaGNErog_Ires")
            dcMX1_DaGCErog_Ires = MyBase.Columns("MX1_DaGCErog_Ires")
            dcMX3_DaGN_Ires = MyBase.Columns("MX3_DaGN_Ires")
            dcMX3_DaGC_Ires = MyBase.Columns("MX3_DaGC_Ires")
            dcMX3_Ires = MyBase.Columns("MX3_Ires")
            dcMX24_Ires = MyBase.Columns("MX24_Ires")
            dcMX25_Ires = MyBase.Columns("MX25_Ires")
            dcMX25StartupSoc_Ires = MyBase.Columns("MX25StartupSoc_Ires")
            dcMX26Det_Ires = MyBase.Columns("MX26Det_Ires")
            dcMX4_DaGNc3 = MyBase.Columns("MX4_DaGNc3")
            dcMX4_DaGCc3 = MyBase.Columns("MX4_DaGCc3")
            dcMX4_AlloggiSoc = MyBase.Columns("MX4_AlloggiSoc")
            dcMX8_GN21RecImpSos = MyBase.Columns("MX8_GN21RecImpSos")
            dcMX8_GC21RecImpSos = MyBase.Columns("MX8_GC21RecImpSos")
            dcMX8RecImpSos = MyBase.Columns("MX8RecImpSos")
            dcMX24Ded = MyBase.Columns("MX24Ded")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Columns are added in this order, which becomes their ordinal position in the table and
        ''' the element order in XML written from it. Every name here must be repeated exactly in
        ''' InitVars, and each column's type must match the type of bridator row property.
        ''' </summary>
        Private Sub InitClass()

            ' MaxLength 1 means that assigning a longer string, such as "AB", throws
            ' ArgumentException. The column has no default, so a new row holds DBNull here until a
            ' value is set.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' DatVar accepts at most six characters and OraVar at most four. Both are plain
            ' strings, so nothing checks their content beyond its length.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is a marker for other code and has no effect on ADO.NET
            ' itself; the real key is the constraint added at the end of this method. Sys_NumArc
            ' belongs to that key but carries no such marker, so code that reads the marker finds
            ' only ChiavePadre and ChiaveCustom.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)

            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom allows at most three characters, against four for ChiavePadre, and a
            ' longer value is rejected with ArgumentException when assigned.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)

            ' Calc_MX is a plain Int16 column with no range of its own. Only the row's Calc_MX
            ' setter limits it to 0, 1 and 2, so a value written to the column directly, through
            ' the row indexer or Calc_MXColumn, is not checked.
            dcCalc_MX = New DataColumn("Calc_MX", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_MX)

            ' Every Int64 column below is created the same way: no expression, no default and
            ' nulls allowed. A new row therefore holds DBNull in each one until its property is
            ' set. What a read returns for DBNull is decided by GetFieldlong in DataRowBase.
            dcMX1_DaGN = New DataColumn("MX1_DaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1_DaGN)

            dcMX1_DaGC = New DataColumn("MX1_DaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1_DaGC)

            dcMX1_DaGNErog = New DataColumn("MX1_DaGNErog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1_DaGNErog)

            dcMX1_DaGCErog = New DataColumn("MX1_DaGCErog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1_DaGCErog)

            dcMX1TotAltriOneri = New DataColumn("MX1TotAltriOneri", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1TotAltriOneri)

            dcMX1TotErog = New DataColumn("MX1TotErog", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1TotErog)

            dcMX2_DaGN3 = New DataColumn("MX2_DaGN3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX2_DaGN3)

            dcMX2_DaGC3 = New DataColumn("MX2_DaGC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX2_DaGC3)

            dcMX2 = New DataColumn("MX2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX2)

            dcMX3_DaGN = New DataColumn("MX3_DaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX3_DaGN)

            dcMX3_DaGC = New DataColumn("MX3_DaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX3_DaGC)

            dcMX3 = New DataColumn("MX3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX3)

            dcMX4_DaGN = New DataColumn("MX4_DaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_DaGN)

            dcMX4_DaGC = New DataColumn("MX4_DaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_DaGC)

            dcMX4_DaGNc2 = New DataColumn("MX4_DaGNc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_DaGNc2)

            dcMX4_DaGCc2 = New DataColumn("MX4_DaGCc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_DaGCc2)

            dcMX4 = New DataColumn("MX4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4)

            dcMX5_DaGN = New DataColumn("MX5_DaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX5_DaGN)

            dcMX5_DaGC = New DataColumn("MX5_DaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX5_DaGC)

            ' MX4_Abruzzo is added between MX5_DaGC and MX5, so its ordinal comes after the MX5
            ' source columns rather than next to the other MX4 columns. Code or XML that depends
            ' on column position follows this order, not the names.
            dcMX4_Abruzzo = New DataColumn("MX4_Abruzzo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_Abruzzo)

            dcMX5 = New DataColumn("MX5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX5)

            dcMX6_DaRX = New DataColumn("MX6_DaRX", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX6_DaRX)

            dcMX6 = New DataColumn("MX6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX6)

            dcMX7Grup = New DataColumn("MX7Grup", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7Grup)

            dcMX7Prec = New DataColumn("MX7Prec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7Prec)

            dcMX7Tot = New DataColumn("MX7Tot", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7Tot)

            dcMX7Saldo = New DataColumn("MX7Saldo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7Saldo)

            dcMX7Acconto = New DataColumn("MX7Acconto", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7Acconto)

            dcMX7IRES = New DataColumn("MX7IRES", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7IRES)

            dcMX7Cred = New DataColumn("MX7Cred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX7Cred)

            dcMX8_DaGN = New DataColumn("MX8_DaGN", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8_DaGN)

            dcMX8_DaGC = New DataColumn("MX8_DaGC", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8_DaGC)

            dcMX8_GN21 = New DataColumn("MX8_GN21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8_GN21)

            dcMX8_GC21 = New DataColumn("MX8_GC21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8_GC21)

            dcMX8EccUtil = New DataColumn("MX8EccUtil", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8EccUtil)

            dcMX8IAcc = New DataColumn("MX8IAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8IAcc)

            dcMX8IIAcc = New DataColumn("MX8IIAcc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8IIAcc)

            dcMX24 = New DataColumn("MX24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX24)

            dcMX25Ded = New DataColumn("MX25Ded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX25Ded)

            dcMX25StartupSoc = New DataColumn("MX25StartupSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX25StartupSoc)

            dcMX26Det = New DataColumn("MX26Det", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX26Det)

            ' The four NumSez columns are Int16 and hold -32768 to 32767. Their row properties
            ' have no bolNegative overload.
            dcNumSezI = New DataColumn("NumSezI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezI)

            dcNumSezII = New DataColumn("NumSezII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezII)

            dcNumSezIII = New DataColumn("NumSezIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezIII)

            dcNumSezIV = New DataColumn("NumSezIV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumSezIV)

            ' The _Ires columns, and the later MX4, MX8 and MX24Ded columns, are appended after
            ' NumSezIV. Their ordinals therefore come after it both in the table and in written
            ' XML.
            dcMX1_DaGNErog_Ires = New DataColumn("MX1_DaGNErog_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1_DaGNErog_Ires)

            dcMX1_DaGCErog_Ires = New DataColumn("MX1_DaGCErog_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX1_DaGCErog_Ires)

            dcMX3_DaGN_Ires = New DataColumn("MX3_DaGN_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX3_DaGN_Ires)

            dcMX3_DaGC_Ires = New DataColumn("MX3_DaGC_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX3_DaGC_Ires)

            dcMX3_Ires = New DataColumn("MX3_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX3_Ires)

            dcMX24_Ires = New DataColumn("MX24_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX24_Ires)

            dcMX25_Ires = New DataColumn("MX25_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX25_Ires)

            dcMX25StartupSoc_Ires = New DataColumn("MX25StartupSoc_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX25StartupSoc_Ires)

            dcMX26Det_Ires = New DataColumn("MX26Det_Ires", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX26Det_Ires)

            dcMX4_DaGNc3 = New DataColumn("MX4_DaGNc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_DaGNc3)

            dcMX4_DaGCc3 = New DataColumn("MX4_DaGCc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_DaGCc3)

            dcMX4_AlloggiSoc = New DataColumn("MX4_AlloggiSoc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX4_AlloggiSoc)

            dcMX8_GN21RecImpSos = New DataColumn("MX8_GN21RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8_GN21RecImpSos)

            dcMX8_GC21RecImpSos = New DataColumn("MX8_GC21RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8_GC21RecImpSos)

            dcMX8RecImpSos = New DataColumn("MX8RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX8RecImpSos)

            dcMX24Ded = New DataColumn("MX24Ded", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMX24Ded)

            ' Sys_NumArc is limited to three characters and is the third column of the primary key
            ' built below.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' Sys_Identity is filled from the column's counter, which starts at 1 and rises by 1,
            ' so the first three rows made in a new table get 1, 2 and 3. It is not part of the
            ' key. AllowDBNull False means a row can never be added with this column empty.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic has no default and does not allow nulls, so every row needs an explicit
            ' value before it is added.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes ChiavePadre, ChiaveCustom and Sys_NumArc the table's primary key,
            ' and Rows.Find in FindByKey needs that key. While EnforceConstraints is on, adding a
            ' row with an existing combination of the three throws ConstraintException, and so
            ' does editing a row into one. Strings are compared using the table's CaseSensitive
            ' setting, which is False by default, so keys that differ only in letter case count as
            ' duplicates. The column order here is the order FindByKey must pass bridator values in.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_238", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The column properties below return the cached fields as they stand. They are Nothing
        ''' until InitClass or InitVars has run, and on a clone each one returns the clone's own
        ''' column.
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

        ''' <summary>
        ''' ChiavePadreColumn, ChiaveCustomColumn and Sys_NumArcColumn return the primary key
        ''' columns, the ones FindByKey matches on.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Calc_MXColumn exposes the raw column. Writes made through it skip the 0, 1 and 2 check
        ''' in the row's Calc_MX setter.
        ''' </summary>
        Public ReadOnly Property Calc_MXColumn() As DataColumn
            Get
                Return dcCalc_MX
            End Get
        End Property

        Public ReadOnly Property MX1_DaGNColumn() As DataColumn
            Get
                Return dcMX1_DaGN
            End Get
        End Property

        Public ReadOnly Property MX1_DaGCColumn() As DataColumn
            Get
                Return dcMX1_DaGC
            End Get
        End Property

        Public ReadOnly Property MX1_DaGNErogColumn() As DataColumn
            Get
                Return dcMX1_DaGNErog
            End Get
        End Property

        Public ReadOnly Property MX1_DaGCErogColumn() As DataColumn
            Get
                Return dcMX1_DaGCErog
            End Get
        End Property

        Public ReadOnly Property MX1TotAltriOneriColumn() As DataColumn
            Get
                Return dcMX1TotAltriOneri
            End Get
        End Property

        Public ReadOnly Property MX1TotErogColumn() As DataColumn
            Get
                Return dcMX1TotErog
            End Get
        End Property

        Public ReadOnly Property MX2_DaGN3Column() As DataColumn
            Get
                Return dcMX2_DaGN3
            End Get
        End Property

        Public ReadOnly Property MX2_DaGC3Column() As DataColumn
            Get
                Return dcMX2_DaGC3
            End Get
        End Property

        Public ReadOnly Property MX2Column() As DataColumn
            Get
                Return dcMX2
            End Get
        End Property

        Public ReadOnly Property MX3_DaGNColumn() As DataColumn
            Get
                Return dcMX3_DaGN
            End Get
        End Property

        Public ReadOnly Property MX3_DaGCColumn() As DataColumn
            Get
                Return dcMX3_DaGC
            End Get
        End Property

        Public ReadOnly Property MX3Column() As DataColumn
            Get
                Return dcMX3
            End Get
        End Property

        Public ReadOnly Property MX4_DaGNColumn() As DataColumn
            Get
                Return dcMX4_DaGN
            End Get
        End Property

        Public ReadOnly Property MX4_DaGCColumn() As DataColumn
            Get
                Return dcMX4_DaGC
            End Get
        End Property

        Public ReadOnly Property MX4_DaGNc2Column() As DataColumn
            Get
                Return dcMX4_DaGNc2
            End Get
        End Property

        Public ReadOnly Property MX4_DaGCc2Column() As DataColumn
            Get
                Return dcMX4_DaGCc2
            End Get
        End Property

        Public ReadOnly Property MX4Column() As DataColumn
            Get
                Return dcMX4
            End Get
        End Property

        Public ReadOnly Property MX5_DaGNColumn() As DataColumn
            Get
                Return dcMX5_DaGN
            End Get
        End Property

        Public ReadOnly Property MX5_DaGCColumn() As DataColumn
            Get
                Return dcMX5_DaGC
            End Get
        End Property

        Public ReadOnly Property MX4_AbruzzoColumn() As DataColumn
            Get
                Return dcMX4_Abruzzo
            End Get
        End Property

        Public ReadOnly Property MX5Column() As DataColumn
            Get
                Return dcMX5
            End Get
        End Property

        Public ReadOnly Property MX6_DaRXColumn() As DataColumn
            Get
                Return dcMX6_DaRX
            End Get
        End Property

        Public ReadOnly Property MX6Column() As DataColumn
            Get
                Return dcMX6
            End Get
        End Property

        Public ReadOnly Property MX7GrupColumn() As DataColumn
            Get
                Return dcMX7Grup
            End Get
        End Property

        Public ReadOnly Property MX7PrecColumn() As DataColumn
            Get
                Return dcMX7Prec
            End Get
        End Property

        Public ReadOnly Property MX7TotColumn() As DataColumn
            Get
                Return dcMX7Tot
            End Get
        End Property

        Public ReadOnly Property MX7SaldoColumn() As DataColumn
            Get
                Return dcMX7Saldo
            End Get
        End Property

        Public ReadOnly Property MX7AccontoColumn() As DataColumn
            Get
                Return dcMX7Acconto
            End Get
        End Property

        Public ReadOnly Property MX7IRESColumn() As DataColumn
            Get
                Return dcMX7IRES
            End Get
        End Property

        Public ReadOnly Property MX7CredColumn() As DataColumn
            Get
                Return dcMX7Cred
            End Get
        End Property

        Public ReadOnly Property MX8_DaGNColumn() As DataColumn
            Get
                Return dcMX8_DaGN
            End Get
        End Property

        Public ReadOnly Property MX8_DaGCColumn() As DataColumn
            Get
                Return dcMX8_DaGC
            End Get
        End Property

        Public ReadOnly Property MX8_GN21Column() As DataColumn
            Get
                Return dcMX8_GN21
            End Get
        End Property

        Public ReadOnly Property MX8_GC21Column() As DataColumn
            Get
                Return dcMX8_GC21
            End Get
        End Property

        Public ReadOnly Property MX8EccUtilColumn() As DataColumn
            Get
                Return dcMX8EccUtil
            End Get
        End Property

        Public ReadOnly Property MX8IAccColumn() As DataColumn
            Get
                Return dcMX8IAcc
            End Get
        End Property

        Public ReadOnly Property MX8IIAccColumn() As DataColumn
            Get
                Return dcMX8IIAcc
            End Get
        End Property

        Public ReadOnly Property MX24Column() As DataColumn
            Get
                Return dcMX24
            End Get
        End Property

        Public ReadOnly Property MX25DedColumn() As DataColumn
            Get
                Return dcMX25Ded
            End Get
        End Property

        Public ReadOnly Property MX25StartupSocColumn() As DataColumn
            Get
                Return dcMX25StartupSoc
            End Get
        End Property

        Public ReadOnly Property MX26DetColumn() As DataColumn
            Get
                Return dcMX26Det
            End Get
        End Property

        ''' <summary>
        ''' The NumSez columns returned from here on are the Int16 ones. A value assigned through
        ''' them must fit that range.
        ''' </summary>
        Public ReadOnly Property NumSezIColumn() As DataColumn
            Get
                Return dcNumSezI
            End Get
        End Property

        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return dcNumSezII
            End Get
        End Property

        Public ReadOnly Property NumSezIIIColumn() As DataColumn
            Get
                Return dcNumSezIII
            End Get
        End Property

        Public ReadOnly Property NumSezIVColumn() As DataColumn
            Get
                Return dcNumSezIV
            End Get
        End Property

        Public ReadOnly Property MX1_DaGNErog_IresColumn() As DataColumn
            Get
                Return dcMX1_DaGNErog_Ires
            End Get
        End Property

        Public ReadOnly Property MX1_DaGCErog_IresColumn() As DataColumn
            Get
                Return dcMX1_DaGCErog_Ires
            End Get
        End Property

        Public ReadOnly Property MX3_DaGN_IresColumn() As DataColumn
            Get
                Return dcMX3_DaGN_Ires
            End Get
        End Property

        Public ReadOnly Property MX3_DaGC_IresColumn() As DataColumn
            Get
                Return dcMX3_DaGC_Ires
            End Get
        End Property

        Public ReadOnly Property MX3_IresColumn() As DataColumn
            Get
                Return dcMX3_Ires
            End Get
        End Property

        Public ReadOnly Property MX24_IresColumn() As DataColumn
            Get
                Return dcMX24_Ires
            End Get
        End Property

        Public ReadOnly Property MX25_IresColumn() As DataColumn
            Get
                Return dcMX25_Ires
            End Get
        End Property

        Public ReadOnly Property MX25StartupSoc_IresColumn() As DataColumn
            Get
                Return dcMX25StartupSoc_Ires
            End Get
        End Property

        Public ReadOnly Property MX26Det_IresColumn() As DataColumn
            Get
                Return dcMX26Det_Ires
            End Get
        End Property

        Public ReadOnly Property MX4_DaGNc3Column() As DataColumn
            Get
                Return dcMX4_DaGNc3
            End Get
        End Property

        Public ReadOnly Property MX4_DaGCc3Column() As DataColumn
            Get
                Return dcMX4_DaGCc3
            End Get
        End Property

        Public ReadOnly Property MX4_AlloggiSocColumn() As DataColumn
            Get
                Return dcMX4_AlloggiSoc
            End Get
        End Property

        Public ReadOnly Property MX8_GN21RecImpSosColumn() As DataColumn
            Get
                Return dcMX8_GN21RecImpSos
            End Get
        End Property

        Public ReadOnly Property MX8_GC21RecImpSosColumn() As DataColumn
            Get
                Return dcMX8_GC21RecImpSos
            End Get
        End Property

        Public ReadOnly Property MX8RecImpSosColumn() As DataColumn
            Get
                Return dcMX8RecImpSos
            End Get
        End Property

        Public ReadOnly Property MX24DedColumn() As DataColumn
            Get
                Return dcMX24Ded
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_IdentityColumn carries AutoIncrement but no unique constraint of its own. Its
        ''' numbers are distinct only as long as no one sets them by hand.
        ''' </summary>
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
        ''' Rows.Count includes rows that are marked Deleted but not yet accepted, so Count can
        ''' exceed the number of live rows. An empty table gives 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based in the order rows sit in Rows. An index outside 0 to Count - 1
        ''' throws IndexOutOfRangeException. The cast holds because NewRowFromBuilder makes every
        ''' row a _760_238Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_238Row
            Get
                Return CType(MyBase.Rows(index), _760_238Row)
            End Get
        End Property

        ''' <summary>
        ''' The copy has the same columns and key but no rows. InitVars points bridator column fields at
        ''' bridator own columns, not at this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The CType relies on the base Clone creating an instance of this same table type.
            Dim cln As _760_238DataTable = CType(MyBase.Clone, _760_238DataTable)

            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already a _760_238Row. It stays
        ''' detached: it counts in neither Count nor the key checks until Add_760_238Row adds it.
        ''' </summary>
        Public Function New_760_238Row() As _760_238Row
            Return CType(Me.NewRow, _760_238Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so no deleted row
        ''' is left behind for later change tracking to see. The row must belong to this table.
        ''' </summary>
        Public Sub Remove_760_238Row(ByVal row As _760_238Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Once added, the row counts in Count and can be found by FindByKey and the enumerator.
        ''' Its RowState is Added until AcceptChanges is called on it, the table or the set.
        ''' </summary>
        Public Sub Add_760_238Row(ByVal row As _760_238Row)
            ' The row must come from New_760_238Row of this same table and must not already be
            ' added, or ArgumentException is thrown. A duplicate key throws ConstraintException,
            ' and an unset Sys_NumDic throws NoNullAllowedException. Sys_Identity gets bridator value
            ' automatically and does not need to be set.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows and yields each row as Object, so callers cast to _760_238Row. Adding or
        ''' removing rows during the loop makes the enumerator throw InvalidOperationException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' ADO.NET calls this override whenever the table creates a row, including NewRow and
        ''' loading during Merge or deserialization. That is why every row object in this table is a
        ''' _760_238Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_238Row(builder)
        End Function

        ''' <summary>
        ''' Reports the same row type that NewRowFromBuilder creates. The base class uses it when it
        ''' builds arrays of rows, such as the result of Select, so the two overrides must agree.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_238Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_238Row
            ' The values must be passed in the constraint's column order: ChiavePadre,
            ' ChiaveCustom, Sys_NumArc. The call returns Nothing when no row matches. Matching
            ' follows the table's CaseSensitive setting, so "AB" finds a row keyed "ab" unless
            ' that setting has been turned on. A value longer than bridator column's MaxLength can
            ' never match.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_238Row)
        End Function

    End Class

    ''' <summary>
    ''' This is a typed row. Each property reads and writes bridator column through the DataRowBase
    ''' helpers, passing the column's current value and bridator name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_238Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, taken once in the constructor. Every property reads
        ''' its column field through it, so those fields must already be bound when a property is
        ''' used.
        ''' </summary>
        Private dt760_238 As _760_238DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table. The cast succeeds because
            ' only this table's NewRowFromBuilder creates these rows.
            Me.dt760_238 = CType(Me.Table, _760_238DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Each getter passes Me(column), the row's current value for that column, which
                ' can be DBNull, together with the column name to a DataRowBase helper that
                ' converts it to the property's type. Reading Me(column) on a Deleted row throws
                ' DeletedRowInaccessibleException.
                Return GetFieldString(Me(Me.dt760_238.FLAGColumn), dt760_238.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the column's current value through Me(column), the new value
                ' and the column name. How and whether it stores the value is defined in
                ' DataRowBase.
                Me.SetField(Me(Me.dt760_238.FLAGColumn), Value, dt760_238.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_238.DatVarColumn), dt760_238.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_238.DatVarColumn), Value, dt760_238.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(Me.dt760_238.OraVarColumn), dt760_238.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_238.OraVarColumn), Value, dt760_238.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(Me.dt760_238.FlagEditColumn), dt760_238.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_238.FlagEditColumn), Value, dt760_238.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Changing ChiavePadre on a row already in the table changes its key, so later FindByKey
        ''' calls must pass the new value.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(Me.dt760_238.ChiavePadreColumn), dt760_238.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_238.ChiavePadreColumn), Value, dt760_238.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(Me.dt760_238.ChiaveCustomColumn), dt760_238.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_238.ChiaveCustomColumn), Value, dt760_238.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Calc_MX() As Int16
            Get
                ' The getter applies no 0, 1 or 2 check of its own. Whatever the column holds,
                ' including a value written through the column directly, is passed to
                ' GetFieldShort.
                Return GetFieldShort(Me(Me.dt760_238.Calc_MXColumn), dt760_238.Calc_MXColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' Only 0, 1 and 2 get through. Value.ToString yields only digits and perhaps a
                ' minus sign, and the only all-digit pieces of "0|1|2" are those three. So 10, 12
                ' and -1 are all rejected, even though "1" and "2" appear inside the text. A
                ' rejected value is not stored. A modal message box is shown and the column keeps
                ' bridator earlier value. The caller gets no exception and no return flag, so it cannot
                ' tell from the call that the assignment was dropped.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' For example, an assignment of 5 shows "Il valore 5 non e' un valore ammesso
                    ' ..." naming Calc_MX and table 760_238. The setter then returns without
                    ' writing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_MX della tabella 760_238", Value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_238.Calc_MXColumn), Value, dt760_238.Calc_MXColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Each Int64 column has two properties with the same name. The parameterless one reads and
        ''' writes; the read-only one taking bolNegative passes that flag as a third argument to
        ''' GetFieldlong. An assignment always goes through the parameterless form.
        ''' </summary>
        Public Property MX1_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGNColumn), dt760_238.MX1_DaGNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1_DaGNColumn), Value, dt760_238.MX1_DaGNColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' MX1_DaGN(True) and MX1_DaGN read the same column. Only the flag handed to GetFieldlong
        ''' differs, and its effect is defined in DataRowBase.
        ''' </summary>
        Public ReadOnly Property MX1_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGNColumn), dt760_238.MX1_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX1_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGCColumn), dt760_238.MX1_DaGCColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1_DaGCColumn), Value, dt760_238.MX1_DaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGCColumn), dt760_238.MX1_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX1_DaGNErog() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGNErogColumn), dt760_238.MX1_DaGNErogColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1_DaGNErogColumn), Value, dt760_238.MX1_DaGNErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1_DaGNErog(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGNErogColumn), dt760_238.MX1_DaGNErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX1_DaGCErog() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGCErogColumn), dt760_238.MX1_DaGCErogColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1_DaGCErogColumn), Value, dt760_238.MX1_DaGCErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1_DaGCErog(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGCErogColumn), dt760_238.MX1_DaGCErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX1TotAltriOneri() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1TotAltriOneriColumn), dt760_238.MX1TotAltriOneriColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1TotAltriOneriColumn), Value, dt760_238.MX1TotAltriOneriColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1TotAltriOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1TotAltriOneriColumn), dt760_238.MX1TotAltriOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX1TotErog() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1TotErogColumn), dt760_238.MX1TotErogColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1TotErogColumn), Value, dt760_238.MX1TotErogColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1TotErog(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1TotErogColumn), dt760_238.MX1TotErogColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX2_DaGN3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX2_DaGN3Column), dt760_238.MX2_DaGN3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX2_DaGN3Column), Value, dt760_238.MX2_DaGN3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX2_DaGN3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX2_DaGN3Column), dt760_238.MX2_DaGN3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX2_DaGC3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX2_DaGC3Column), dt760_238.MX2_DaGC3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX2_DaGC3Column), Value, dt760_238.MX2_DaGC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX2_DaGC3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX2_DaGC3Column), dt760_238.MX2_DaGC3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX2Column), dt760_238.MX2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX2Column), Value, dt760_238.MX2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX2Column), dt760_238.MX2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX3_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGNColumn), dt760_238.MX3_DaGNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX3_DaGNColumn), Value, dt760_238.MX3_DaGNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX3_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGNColumn), dt760_238.MX3_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX3_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGCColumn), dt760_238.MX3_DaGCColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX3_DaGCColumn), Value, dt760_238.MX3_DaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX3_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGCColumn), dt760_238.MX3_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3Column), dt760_238.MX3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX3Column), Value, dt760_238.MX3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3Column), dt760_238.MX3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGNColumn), dt760_238.MX4_DaGNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_DaGNColumn), Value, dt760_238.MX4_DaGNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGNColumn), dt760_238.MX4_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGCColumn), dt760_238.MX4_DaGCColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_DaGCColumn), Value, dt760_238.MX4_DaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGCColumn), dt760_238.MX4_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_DaGNc2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGNc2Column), dt760_238.MX4_DaGNc2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_DaGNc2Column), Value, dt760_238.MX4_DaGNc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_DaGNc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGNc2Column), dt760_238.MX4_DaGNc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_DaGCc2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGCc2Column), dt760_238.MX4_DaGCc2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_DaGCc2Column), Value, dt760_238.MX4_DaGCc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_DaGCc2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGCc2Column), dt760_238.MX4_DaGCc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4Column), dt760_238.MX4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4Column), Value, dt760_238.MX4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4Column), dt760_238.MX4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX5_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX5_DaGNColumn), dt760_238.MX5_DaGNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX5_DaGNColumn), Value, dt760_238.MX5_DaGNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX5_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX5_DaGNColumn), dt760_238.MX5_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX5_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX5_DaGCColumn), dt760_238.MX5_DaGCColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX5_DaGCColumn), Value, dt760_238.MX5_DaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX5_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX5_DaGCColumn), dt760_238.MX5_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The property order here follows the column order of InitClass, which is why MX4_Abruzzo
        ''' sits between the MX5 source properties and MX5.
        ''' </summary>
        Public Property MX4_Abruzzo() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_AbruzzoColumn), dt760_238.MX4_AbruzzoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_AbruzzoColumn), Value, dt760_238.MX4_AbruzzoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_Abruzzo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_AbruzzoColumn), dt760_238.MX4_AbruzzoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX5Column), dt760_238.MX5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX5Column), Value, dt760_238.MX5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX5Column), dt760_238.MX5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX6_DaRX() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX6_DaRXColumn), dt760_238.MX6_DaRXColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX6_DaRXColumn), Value, dt760_238.MX6_DaRXColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX6_DaRX(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX6_DaRXColumn), dt760_238.MX6_DaRXColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX6Column), dt760_238.MX6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX6Column), Value, dt760_238.MX6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX6Column), dt760_238.MX6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7Grup() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7GrupColumn), dt760_238.MX7GrupColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7GrupColumn), Value, dt760_238.MX7GrupColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7Grup(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7GrupColumn), dt760_238.MX7GrupColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7Prec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7PrecColumn), dt760_238.MX7PrecColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7PrecColumn), Value, dt760_238.MX7PrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7Prec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7PrecColumn), dt760_238.MX7PrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7Tot() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7TotColumn), dt760_238.MX7TotColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7TotColumn), Value, dt760_238.MX7TotColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7TotColumn), dt760_238.MX7TotColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7Saldo() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7SaldoColumn), dt760_238.MX7SaldoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7SaldoColumn), Value, dt760_238.MX7SaldoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7Saldo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7SaldoColumn), dt760_238.MX7SaldoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7Acconto() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7AccontoColumn), dt760_238.MX7AccontoColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7AccontoColumn), Value, dt760_238.MX7AccontoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7Acconto(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7AccontoColumn), dt760_238.MX7AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7IRES() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7IRESColumn), dt760_238.MX7IRESColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7IRESColumn), Value, dt760_238.MX7IRESColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7IRES(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7IRESColumn), dt760_238.MX7IRESColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX7Cred() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7CredColumn), dt760_238.MX7CredColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX7CredColumn), Value, dt760_238.MX7CredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX7Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX7CredColumn), dt760_238.MX7CredColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8_DaGN() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_DaGNColumn), dt760_238.MX8_DaGNColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8_DaGNColumn), Value, dt760_238.MX8_DaGNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_DaGNColumn), dt760_238.MX8_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8_DaGC() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_DaGCColumn), dt760_238.MX8_DaGCColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8_DaGCColumn), Value, dt760_238.MX8_DaGCColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_DaGCColumn), dt760_238.MX8_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8_GN21() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GN21Column), dt760_238.MX8_GN21Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8_GN21Column), Value, dt760_238.MX8_GN21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8_GN21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GN21Column), dt760_238.MX8_GN21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8_GC21() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GC21Column), dt760_238.MX8_GC21Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8_GC21Column), Value, dt760_238.MX8_GC21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8_GC21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GC21Column), dt760_238.MX8_GC21Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8EccUtil() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8EccUtilColumn), dt760_238.MX8EccUtilColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8EccUtilColumn), Value, dt760_238.MX8EccUtilColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8EccUtil(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8EccUtilColumn), dt760_238.MX8EccUtilColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8IAcc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8IAccColumn), dt760_238.MX8IAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8IAccColumn), Value, dt760_238.MX8IAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8IAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8IAccColumn), dt760_238.MX8IAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8IIAcc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8IIAccColumn), dt760_238.MX8IIAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8IIAccColumn), Value, dt760_238.MX8IIAccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8IIAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8IIAccColumn), dt760_238.MX8IIAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX24() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX24Column), dt760_238.MX24Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX24Column), Value, dt760_238.MX24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX24Column), dt760_238.MX24Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX25Ded() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25DedColumn), dt760_238.MX25DedColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX25DedColumn), Value, dt760_238.MX25DedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX25Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25DedColumn), dt760_238.MX25DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX25StartupSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25StartupSocColumn), dt760_238.MX25StartupSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX25StartupSocColumn), Value, dt760_238.MX25StartupSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX25StartupSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25StartupSocColumn), dt760_238.MX25StartupSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX26Det() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX26DetColumn), dt760_238.MX26DetColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX26DetColumn), Value, dt760_238.MX26DetColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX26Det(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX26DetColumn), dt760_238.MX26DetColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' NumSezI and the three properties after it take Int16. Assigning 40000 from an Integer is
        ''' a compile error under Option Strict On and throws OverflowException at run time
        ''' otherwise.
        ''' </summary>
        Public Property NumSezI() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_238.NumSezIColumn), dt760_238.NumSezIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_238.NumSezIColumn), Value, dt760_238.NumSezIColumn.ColumnName)
            End Set
        End Property
        Public Property NumSezII() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_238.NumSezIIColumn), dt760_238.NumSezIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_238.NumSezIIColumn), Value, dt760_238.NumSezIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumSezIII() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_238.NumSezIIIColumn), dt760_238.NumSezIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_238.NumSezIIIColumn), Value, dt760_238.NumSezIIIColumn.ColumnName)
            End Set
        End Property
        Public Property NumSezIV() As Int16
            Get
                Return GetFieldShort(Me(Me.dt760_238.NumSezIVColumn), dt760_238.NumSezIVColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                Me.SetField(Me(Me.dt760_238.NumSezIVColumn), Value, dt760_238.NumSezIVColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The _Ires properties follow the same get, set and bolNegative pattern as the columns
        ''' above. Each one reads its own column, which InitClass adds after NumSezIV.
        ''' </summary>
        Public Property MX1_DaGNErog_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGNErog_IresColumn), dt760_238.MX1_DaGNErog_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1_DaGNErog_IresColumn), Value, dt760_238.MX1_DaGNErog_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1_DaGNErog_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGNErog_IresColumn), dt760_238.MX1_DaGNErog_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX1_DaGCErog_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGCErog_IresColumn), dt760_238.MX1_DaGCErog_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX1_DaGCErog_IresColumn), Value, dt760_238.MX1_DaGCErog_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX1_DaGCErog_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX1_DaGCErog_IresColumn), dt760_238.MX1_DaGCErog_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX3_DaGN_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGN_IresColumn), dt760_238.MX3_DaGN_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX3_DaGN_IresColumn), Value, dt760_238.MX3_DaGN_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX3_DaGN_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGN_IresColumn), dt760_238.MX3_DaGN_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX3_DaGC_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGC_IresColumn), dt760_238.MX3_DaGC_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX3_DaGC_IresColumn), Value, dt760_238.MX3_DaGC_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX3_DaGC_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_DaGC_IresColumn), dt760_238.MX3_DaGC_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX3_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_IresColumn), dt760_238.MX3_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX3_IresColumn), Value, dt760_238.MX3_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX3_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX3_IresColumn), dt760_238.MX3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX24_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX24_IresColumn), dt760_238.MX24_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX24_IresColumn), Value, dt760_238.MX24_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX24_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX24_IresColumn), dt760_238.MX24_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX25_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25_IresColumn), dt760_238.MX25_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX25_IresColumn), Value, dt760_238.MX25_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX25_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25_IresColumn), dt760_238.MX25_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX25StartupSoc_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25StartupSoc_IresColumn), dt760_238.MX25StartupSoc_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX25StartupSoc_IresColumn), Value, dt760_238.MX25StartupSoc_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX25StartupSoc_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX25StartupSoc_IresColumn), dt760_238.MX25StartupSoc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX26Det_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX26Det_IresColumn), dt760_238.MX26Det_IresColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX26Det_IresColumn), Value, dt760_238.MX26Det_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX26Det_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX26Det_IresColumn), dt760_238.MX26Det_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_DaGNc3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGNc3Column), dt760_238.MX4_DaGNc3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_DaGNc3Column), Value, dt760_238.MX4_DaGNc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_DaGNc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGNc3Column), dt760_238.MX4_DaGNc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_DaGCc3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGCc3Column), dt760_238.MX4_DaGCc3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_DaGCc3Column), Value, dt760_238.MX4_DaGCc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_DaGCc3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_DaGCc3Column), dt760_238.MX4_DaGCc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX4_AlloggiSoc() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_AlloggiSocColumn), dt760_238.MX4_AlloggiSocColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX4_AlloggiSocColumn), Value, dt760_238.MX4_AlloggiSocColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX4_AlloggiSoc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX4_AlloggiSocColumn), dt760_238.MX4_AlloggiSocColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8_GN21RecImpSos() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GN21RecImpSosColumn), dt760_238.MX8_GN21RecImpSosColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8_GN21RecImpSosColumn), Value, dt760_238.MX8_GN21RecImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8_GN21RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GN21RecImpSosColumn), dt760_238.MX8_GN21RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8_GC21RecImpSos() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GC21RecImpSosColumn), dt760_238.MX8_GC21RecImpSosColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8_GC21RecImpSosColumn), Value, dt760_238.MX8_GC21RecImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8_GC21RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8_GC21RecImpSosColumn), dt760_238.MX8_GC21RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX8RecImpSos() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8RecImpSosColumn), dt760_238.MX8RecImpSosColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX8RecImpSosColumn), Value, dt760_238.MX8RecImpSosColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX8RecImpSos(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX8RecImpSosColumn), dt760_238.MX8RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property MX24Ded() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX24DedColumn), dt760_238.MX24DedColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_238.MX24DedColumn), Value, dt760_238.MX24DedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MX24Ded(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_238.MX24DedColumn), dt760_238.MX24DedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A string longer than three characters is rejected by the column with ArgumentException.
        ''' Because Sys_NumArc is a key column, changing it on an added row moves the row to a
        ''' different key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(Me.dt760_238.Sys_NumArcColumn), dt760_238.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_238.Sys_NumArcColumn), Value, dt760_238.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The setter can overwrite the generated number. The column has no unique constraint, so a
        ''' hand-set value equal to another row's is accepted.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_238.Sys_IdentityColumn), dt760_238.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_238.Sys_IdentityColumn), Value, dt760_238.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A row that has not had Sys_NumDic set passes DBNull to GetFieldInt when read. Such a row
        ''' cannot be added to the table, so this happens only on detached rows.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(Me.dt760_238.Sys_NumDicColumn), dt760_238.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dt760_238.Sys_NumDicColumn), Value, dt760_238.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
