' Holds one table, "760_016", in a typed ADO.NET data set, together with the typed table and typed
' row classes that read and write it. ds760_016 owns the table and reaches it through its field
' dt760_016. The table keeps one DataColumn field per column, and each row caches its table so its
' typed properties can pass column values to helpers inherited from DataRowBase. Columns come from
' one of two places: InitClass builds them, with lengths and a four-column primary key, for a new
' instance, while deserialization merges them from a stored XML schema and then InitVars binds the
' fields by name. The Calc_Z and EveEcc setters accept only listed values and show a message box
' for any other value.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable works together with the protected (info, context) constructor, so runtime
''' serialization can rebuild the data set. DebuggerStepThrough makes the debugger pass over these
''' members when stepping.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_016
    Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the typed table. It is set by InitClass or InitVars and returned by the
    ''' _760_016 property. It is Nothing when a deserialized schema had no table named 760_016.
    ''' </summary>
    Private dt760_016 As _760_016DataTable

    ''' <summary>
    ''' Builds a fresh data set with the table and all bridator columns created by InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' InitClass both creates the table and assigns dt760_016, so this path needs no call to
        ' InitVars.
        InitClass()
    End Sub

    ''' <summary>
    ''' Runtime serialization calls this constructor with the stored state. When the state carries a
    ''' schema, the table and columns are rebuilt from it; otherwise InitClass builds the standard
    ''' ones. In both cases the stored data is loaded last, once the columns exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' MyBase.New() takes no serialization arguments, so everything restored from info is
        ' handled by the steps that follow.
        MyBase.New()
        ' Under Option Strict Off, the Object returned by GetValue is converted to String
        ' implicitly. If info has no "XmlSchema" entry at all, GetValue raises
        ' SerializationException instead of returning Nothing.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
        ' Nothing here means the entry exists but holds a null value. The Else branch then builds
        ' the default schema through InitClass.
        If Not strSchema Is Nothing Then

            Dim ds As DataSet = New DataSet()
            ' The schema is parsed into a throwaway DataSet first. Bridator tables and columns are
            ' then copied into this instance by the Merge below.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table must be added before the Merge. Merge fills a table that already
            ' exists under the same name; otherwise it would add a plain DataTable, and the cast
            ' in InitVars would then fail.
            If Not ds.Tables("760_016") Is Nothing Then
                ' The constructor used here takes only the table name, so the typed table starts
                ' with no columns. The Merge below supplies them.
                Tables.Add(New _760_016DataTable(ds.Tables("760_016")))
            End If

            ' DataSetName and EnforceConstraints are copied from the parsed schema, so the rebuilt
            ' set keeps the stored values instead of the ones InitClass would set.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds every column, and any other table, that exists only in
            ' the parsed schema. The parsed set was filled by ReadXmlSchema and holds no rows, so
            ' only schema is merged here.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' This call must come after the Merge, because before it the typed table has no
            ' columns for InitVars to find by name.
            InitVars()
        Else
            ' Without a stored schema, the standard table, columns and key are created, exactly as
            ' for a new instance.
            InitClass()
        End If
        ' Loads the serialized data into the tables now present. It is placed last so the incoming
        ' rows find their columns already defined.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-points dt760_016 at the table named 760_016 in Tables, then lets that table rebind its
    ''' own column fields. It is used after a schema merge and after Clone, where the table object
    ''' is not the one InitClass made. If a table with that name exists but is not a
    ''' _760_016DataTable, the CType fails. If no table has that name, the collection returns
    ''' Nothing and the field becomes Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_016 = CType(Tables("760_016"), _760_016DataTable)
        ' The table-level InitVars is skipped when the table is absent. The data set stays usable,
        ' but _760_016 returns Nothing.
        If Not dt760_016 Is Nothing Then dt760_016.InitVars()

    End Sub

    ''' <summary>
    ''' Builds the schema for a new instance: it names the set, turns on constraint checking, then
    ''' creates the typed table, whose own InitClass has already made every column and the key, and
    ''' adds it to Tables.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "ds760_016"
        ' With EnforceConstraints True, a duplicate or null primary key is refused as soon as a
        ' row is added or a key value changes, not later.
        EnforceConstraints = True

        dt760_016 = New _760_016DataTable
        Tables.Add(dt760_016)

    End Sub

    ''' <summary>
    ''' This follows the .NET ShouldSerialize pattern. Returning False keeps designers and code
    ''' serializers from persisting the Tables collection, because the constructors rebuild it.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' No relation is ever created in this class, and returning False also keeps the Relations
    ''' collection from being persisted.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables for the first table whose run-time type is exactly objtype. A table of a
    ''' derived type does not match, because the Type objects are compared with Object.Equals rather
    ''' than an instance test. It returns Nothing when no table matches, for example when Tables is
    ''' empty. Passing GetType(_760_016DataTable) returns the same object as the _760_016 property,
    ''' when that table is present.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then
                ' Option Strict Off lets a DataTable be returned as DataTableBase without an
                ' explicit cast. The conversion is checked at run time, so objtype must be
                ' DataTableBase or a type derived from it.
                Return dt
            End If
        Next

        Return Nothing

    End Function

#Region "DataTables Declarations"
    ''' <summary>
    ''' Returns the cached field rather than looking in Tables. It is correct only after InitClass
    ''' or InitVars has run, and it is Nothing after deserializing a schema that had no table
    ''' 760_016.
    ''' </summary>
    Public ReadOnly Property _760_016() As _760_016DataTable
        Get
            Return dt760_016
        End Get
    End Property

#End Region

    ''' <summary>
    ''' The base Clone copies the schema without any rows into a new instance of the same run-time
    ''' type. InitVars then runs on that copy, so its dt760_016 and column fields point at the
    ''' copy's own table and columns, not at this set's.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim CloneDs As ds760_016 = CType(MyBase.Clone, ds760_016)
        CloneDs.InitVars()

        Return CloneDs
    End Function

#Region "DataTables Definitions"
    ''' <summary>
    ''' Typed table for "760_016". It enforces a four-column primary key and gives typed column
    ''' accessors, indexed row access, lookup by key and enumeration over bridator rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_016DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' There is one field per column. Each is assigned in InitClass for a table built by the
        ''' parameterless constructor, or by name in InitVars for a merged or cloned table. A name
        ''' in InitVars that differs from the one given in InitClass leaves that field Nothing.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcNumQuadro As DataColumn
        Private dcPrimoQuadro As DataColumn
        Private dcCalc_Z As DataColumn
        Private dcZ1_CodFis As DataColumn
        Private dcZ7_Somme As DataColumn
        Private dcZ7_RitenA As DataColumn
        Private dcZ7_Aosta As DataColumn
        Private dcZ7_RitenB As DataColumn
        Private dcZ8_TotAcc As DataColumn
        Private dcZ8_Vers As DataColumn
        Private dcZ8_ImpCre As DataColumn
        Private dcZ8_TotAcc_Aosta As DataColumn
        Private dcZ8_Vers_Aosta As DataColumn
        Private dcZ8_ImpCre_Aosta As DataColumn
        Private dcZ14_Somme As DataColumn
        Private dcZ14_Riten As DataColumn
        Private dcZ15_Somme As DataColumn
        Private dcZ15_Riten As DataColumn
        Private dcZ18_Somme As DataColumn
        Private dcZ18_Riten As DataColumn
        Private dcZ20_Somme As DataColumn
        Private dcZ20_Riten As DataColumn
        Private dcZ21_Somme As DataColumn
        Private dcZ21_Riten As DataColumn
        Private dcZ23_Somme As DataColumn
        Private dcZ23_Riten As DataColumn
        Private dcZ25_Somme As DataColumn
        Private dcZ25_Riten As DataColumn
        Private dcN_CreImp As DataColumn
        Private dcN_Diff As DataColumn
        Private dcN_TotRit As DataColumn
        Private dcP_TotPlus As DataColumn
        Private dcP_TotImp As DataColumn
        Private dcZ42 As DataColumn
        Private dcZ43c1 As DataColumn
        Private dcZ43c2 As DataColumn
        Private dcZ43c3 As DataColumn
        Private dcZ43c4 As DataColumn
        Private dcZ43c5 As DataColumn
        Private dcZ43c6 As DataColumn
        Private dcZ43c7 As DataColumn
        Private dcZ43c8 As DataColumn
        Private dcNumProA As DataColumn
        Private dcNumProB As DataColumn
        Private dcNumProD As DataColumn
        Private dcNumProE As DataColumn
        Private dcNumProF As DataColumn
        Private dcNumProG As DataColumn
        Private dcNumProH As DataColumn
        Private dcNumProN As DataColumn
        Private dcNumProP As DataColumn
        Private dcEveEcc As DataColumn
        Private dcNumProC As DataColumn
        Private dcSomme As DataColumn
        Private dcRitenA As DataColumn
        Private dcAosta As DataColumn
        Private dcRitenB As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The data set's InitClass uses this constructor. It builds the columns and key first,
        ''' then sets values defined on DataTableBase. The name-only constructor below assigns the
        ''' same values, so a table carries identical settings whichever way it was built.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_016")
            InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are members
            ' of DataTableBase. Nothing in this file reads them back.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Constructor used on deserialization. Only the name of the given table is taken; bridator
        ''' columns and rows are ignored. The column fields stay Nothing until the columns are
        ''' merged in and InitVars is called.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The base constructor receives the source table's name, so the data set's Merge later
            ' matches this typed table to the parsed one by that name.
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks up every column by name in Columns and stores it in its field. The string indexer
        ''' of the column collection returns Nothing for a missing name, so a schema that lacks a
        ''' column raises no error here. The failure appears later, when a row property hands that
        ''' Nothing column to the row indexer, which raises an exception.
        ''' </summary>
        Friend Sub InitVars()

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
            dcZ7_Somme = MyBase.Columns("Z7_Somme")
            dcZ7_RitenA = MyBase.Columns("Z7_RitenA")
            dcZ7_Aosta = MyBase.Columns("Z7_Aosta")
            dcZ7_RitenB = MyBase.Columns("Z7_RitenB")
            dcZ8_TotAcc = MyBase.Columns("Z8_TotAcc")
            dcZ8_Vers = MyBase.Columns("Z8_Vers")
            dcZ8_ImpCre = MyBase.Columns("Z8_ImpCre")
            dcZ8_TotAcc_Aosta = MyBase.Columns("Z8_TotAcc_Aosta")
            dcZ8_Vers_Aosta = MyBase.Columns("Z8_Vers_Aosta")
            dcZ8_ImpCre_Aosta = MyBase.Columns("Z8_ImpCre_Aosta")
            dcZ14_Somme = MyBase.Columns("Z14_Somme")
            dcZ14_Riten = MyBase.Columns("Z14_Riten")
            dcZ15_Somme = MyBase.Columns("Z15_Somme")
            dcZ15_Riten = MyBase.Columns("Z15_Riten")
            dcZ18_Somme = MyBase.Columns("Z18_Somme")
            dcZ18_Riten = MyBase.Columns("Z18_Riten")
            dcZ20_Somme = MyBase.Columns("Z20_Somme")
            dcZ20_Riten = MyBase.Columns("Z20_Riten")
            dcZ21_Somme = MyBase.Columns("Z21_Somme")
            dcZ21_Riten = MyBase.Columns("Z21_Riten")
            dcZ23_Somme = MyBase.Columns("Z23_Somme")
            dcZ23_Riten = MyBase.Columns("Z23_Riten")
            dcZ25_Somme = MyBase.Columns("Z25_Somme")
            dcZ25_Riten = MyBase.Columns("Z25_Riten")
            dcN_CreImp = MyBase.Columns("N_CreImp")
            dcN_Diff = MyBase.Columns("N_Diff")
            dcN_TotRit = MyBase.Columns("N_TotRit")
            dcP_TotPlus = MyBase.Columns("P_TotPlus")
            dcP_TotImp = MyBase.Columns("P_TotImp")
            dcZ42 = MyBase.Columns("Z42")
            dcZ43c1 = MyBase.Columns("Z43c1")
            dcZ43c2 = MyBase.Columns("Z43c2")
            dcZ43c3 = MyBase.Columns("Z43c3")
            dcZ43c4 = MyBase.Columns("Z43c4")
            dcZ43c5 = MyBase.Columns("Z43c5")
            dcZ43c6 = MyBase.Columns("Z43c6")
            dcZ43c7 = MyBase.Columns("Z43c7")
            dcZ43c8 = MyBase.Columns("Z43c8")
            dcNumProA = MyBase.Columns("NumProA")
            dcNumProB = MyBase.Columns("NumProB")
            dcNumProD = MyBase.Columns("NumProD")
            dcNumProE = MyBase.Columns("NumProE")
            dcNumProF = MyBase.Columns("NumProF")
            dcNumProG = MyBase.Columns("NumProG")
            dcNumProH = MyBase.Columns("NumProH")
            dcNumProN = MyBase.Columns("NumProN")
            dcNumProP = MyBase.Columns("NumProP")
            dcEveEcc = MyBase.Columns("EveEcc")
            dcNumProC = MyBase.Columns("NumProC")
            dcSomme = MyBase.Columns("Somme")
            dcRitenA = MyBase.Columns("RitenA")
            dcAosta = MyBase.Columns("Aosta")
            dcRitenB = MyBase.Columns("RitenB")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")


        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, and that order sets their ordinals. The key
        ''' constraint is added last, because its columns must already belong to Columns when it is
        ''' added.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes the column as a child element in XML output. Passing
            ' Nothing as the expression makes it a plain stored column, not a computed one.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced when a value is stored. Setting FLAG to a two-character string
            ' raises an ArgumentException, while a one-character string is accepted.
            dcFLAG.MaxLength = 1

            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds at most 6 characters, so a 7-character string is refused the same way.
            dcDatVar.MaxLength = 6

            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar is limited to 4 characters.
            dcOraVar.MaxLength = 4

            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1

            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is only metadata attached to the column for other code to
            ' read; DataTable does not act on it. The UniqueConstraint at the end of this method
            ' is what is actually enforced.
            dcChiavePadre.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom is limited to 3 characters and is the second column of the enforced
            ' key.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveMov is limited to 4 characters and is the third column of the enforced key.
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcChiaveMov)
            dcNumQuadro = New DataColumn("NumQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNumQuadro.MaxLength = 1
            ' NumQuadro carries the same "PK" metadata. Whether a column is in the enforced key is
            ' decided only by the constraint below, which lists its own four columns.
            dcNumQuadro.ExtendedProperties.Add("PK", True)

            MyBase.Columns.Add(dcNumQuadro)
            dcPrimoQuadro = New DataColumn("PrimoQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcPrimoQuadro.MaxLength = 1

            MyBase.Columns.Add(dcPrimoQuadro)
            ' Calc_Z is stored as Int16. Bridator row setter lets only the values 0 and 1 through.
            dcCalc_Z = New DataColumn("Calc_Z", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            ' No AllowDBNull or default is set, so a new row holds DBNull in Calc_Z until a value
            ' is stored.
            MyBase.Columns.Add(dcCalc_Z)
            dcZ1_CodFis = New DataColumn("Z1_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Z1_CodFis holds up to 16 characters. It is the longest string column here.
            dcZ1_CodFis.MaxLength = 16

            MyBase.Columns.Add(dcZ1_CodFis)
            ' The Decimal columns from here on have no MaxLength, default or null rule. Each stays
            ' DBNull in a new row until it is assigned. How a DBNull reads back through the row
            ' properties is decided by GetFieldDec.
            dcZ7_Somme = New DataColumn("Z7_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ7_Somme)
            dcZ7_RitenA = New DataColumn("Z7_RitenA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ7_RitenA)
            dcZ7_Aosta = New DataColumn("Z7_Aosta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ7_Aosta)
            dcZ7_RitenB = New DataColumn("Z7_RitenB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ7_RitenB)
            dcZ8_TotAcc = New DataColumn("Z8_TotAcc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ8_TotAcc)
            dcZ8_Vers = New DataColumn("Z8_Vers", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ8_Vers)
            dcZ8_ImpCre = New DataColumn("Z8_ImpCre", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ8_ImpCre)
            dcZ8_TotAcc_Aosta = New DataColumn("Z8_TotAcc_Aosta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            ' The three _Aosta columns of Z8 are separate columns from Z8_TotAcc, Z8_Vers and
            ' Z8_ImpCre. No expression links them.
            MyBase.Columns.Add(dcZ8_TotAcc_Aosta)
            dcZ8_Vers_Aosta = New DataColumn("Z8_Vers_Aosta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ8_Vers_Aosta)
            dcZ8_ImpCre_Aosta = New DataColumn("Z8_ImpCre_Aosta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ8_ImpCre_Aosta)
            dcZ14_Somme = New DataColumn("Z14_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ14_Somme)
            dcZ14_Riten = New DataColumn("Z14_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ14_Riten)
            dcZ15_Somme = New DataColumn("Z15_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ15_Somme)
            dcZ15_Riten = New DataColumn("Z15_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ15_Riten)
            dcZ18_Somme = New DataColumn("Z18_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ18_Somme)
            dcZ18_Riten = New DataColumn("Z18_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ18_Riten)
            dcZ20_Somme = New DataColumn("Z20_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ20_Somme)
            dcZ20_Riten = New DataColumn("Z20_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ20_Riten)
            dcZ21_Somme = New DataColumn("Z21_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ21_Somme)
            dcZ21_Riten = New DataColumn("Z21_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ21_Riten)
            dcZ23_Somme = New DataColumn("Z23_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ23_Somme)
            dcZ23_Riten = New DataColumn("Z23_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ23_Riten)
            dcZ25_Somme = New DataColumn("Z25_Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ25_Somme)
            dcZ25_Riten = New DataColumn("Z25_Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ25_Riten)
            dcN_CreImp = New DataColumn("N_CreImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcN_CreImp)
            dcN_Diff = New DataColumn("N_Diff", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcN_Diff)
            dcN_TotRit = New DataColumn("N_TotRit", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcN_TotRit)
            dcP_TotPlus = New DataColumn("P_TotPlus", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcP_TotPlus)
            dcP_TotImp = New DataColumn("P_TotImp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcP_TotImp)
            ' Z42 and the Z43c1 to Z43c8 run that follows are Decimal columns with consecutive
            ' ordinals. Code that walks columns by ordinal depends on this order.
            dcZ42 = New DataColumn("Z42", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ42)
            dcZ43c1 = New DataColumn("Z43c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c1)
            dcZ43c2 = New DataColumn("Z43c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c2)
            dcZ43c3 = New DataColumn("Z43c3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c3)
            dcZ43c4 = New DataColumn("Z43c4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c4)
            dcZ43c5 = New DataColumn("Z43c5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c5)
            dcZ43c6 = New DataColumn("Z43c6", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c6)
            dcZ43c7 = New DataColumn("Z43c7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c7)
            dcZ43c8 = New DataColumn("Z43c8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcZ43c8)
            ' NumProA and the other NumPro columns are Int16, holding -32768 to 32767. A larger
            ' number must be narrowed before it reaches the typed setter, whose parameter is also
            ' Int16.
            dcNumProA = New DataColumn("NumProA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProA)
            dcNumProB = New DataColumn("NumProB", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProB)
            dcNumProD = New DataColumn("NumProD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProD)
            dcNumProE = New DataColumn("NumProE", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProE)
            dcNumProF = New DataColumn("NumProF", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProF)
            dcNumProG = New DataColumn("NumProG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProG)
            dcNumProH = New DataColumn("NumProH", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProH)
            dcNumProN = New DataColumn("NumProN", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProN)
            dcNumProP = New DataColumn("NumProP", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProP)
            ' EveEcc is stored as Int16. Bridator row setter checks values against the list
            ' "0|1|2|99".
            dcEveEcc = New DataColumn("EveEcc", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcEveEcc)
            ' NumProC is added after EveEcc, so it does not sit next to NumProB in ordinal order.
            dcNumProC = New DataColumn("NumProC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcNumProC)
            ' Somme, RitenA, Aosta and RitenB share their names with the Z7_ columns but hold
            ' separate values. Nothing copies one set to the other.
            dcSomme = New DataColumn("Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcSomme)
            dcRitenA = New DataColumn("RitenA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcRitenA)
            dcAosta = New DataColumn("Aosta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcAosta)
            dcRitenB = New DataColumn("RitenB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcRitenB)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is limited to 3 characters and is the fourth key column. Once the key is
            ' set, it cannot be null.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled automatically. With seed 1 and step 1, the first three rows
            ' created in a new table get 1, 2 and 3. The value is assigned when the row is
            ' created, so a row made by New_760_016Row and then discarded still uses up its number
            ' and leaves a gap.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and may not be null. Every row must have it set before it
            ' is added, or Rows.Add raises NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False

            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes this unique constraint the table's PrimaryKey. With it,
            ' the four columns become non-nullable, duplicate key combinations are refused
            ' while EnforceConstraints is on, and Rows.Find expects bridator values in the order
            ' ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_016", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

        End Sub 'InitClass

        ''' <summary>
        ''' The column accessors return their fields without any lookup. On a table built by the
        ''' name-only constructor, they return Nothing until InitVars has run.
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
        ''' ChiavePadreColumn is the first key column, so Rows.Find and FindByKey take its value
        ''' first.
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

        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return dcChiaveMov
            End Get
        End Property

        Public ReadOnly Property NumQuadroColumn() As DataColumn
            Get
                Return dcNumQuadro
            End Get
        End Property

        Public ReadOnly Property PrimoQuadroColumn() As DataColumn
            Get
                Return dcPrimoQuadro
            End Get
        End Property

        ''' <summary>
        ''' The returned column has no 0-or-1 check. Writing through row(Calc_ZColumn) stores any
        ''' Int16 and bypasses the check in the Calc_Z row property.
        ''' </summary>
        Public ReadOnly Property Calc_ZColumn() As DataColumn
            Get
                Return dcCalc_Z
            End Get
        End Property

        Public ReadOnly Property Z1_CodFisColumn() As DataColumn
            Get
                Return dcZ1_CodFis
            End Get
        End Property

        Public ReadOnly Property Z7_SommeColumn() As DataColumn
            Get
                Return dcZ7_Somme
            End Get
        End Property

        Public ReadOnly Property Z7_RitenAColumn() As DataColumn
            Get
                Return dcZ7_RitenA
            End Get
        End Property

        Public ReadOnly Property Z7_AostaColumn() As DataColumn
            Get
                Return dcZ7_Aosta
            End Get
        End Property

        Public ReadOnly Property Z7_RitenBColumn() As DataColumn
            Get
                Return dcZ7_RitenB
            End Get
        End Property

        Public ReadOnly Property Z8_TotAccColumn() As DataColumn
            Get
                Return dcZ8_TotAcc
            End Get
        End Property

        Public ReadOnly Property Z8_VersColumn() As DataColumn
            Get
                Return dcZ8_Vers
            End Get
        End Property

        Public ReadOnly Property Z8_ImpCreColumn() As DataColumn
            Get
                Return dcZ8_ImpCre
            End Get
        End Property

        Public ReadOnly Property Z8_TotAcc_AostaColumn() As DataColumn
            Get
                Return dcZ8_TotAcc_Aosta
            End Get
        End Property

        Public ReadOnly Property Z8_Vers_AostaColumn() As DataColumn
            Get
                Return dcZ8_Vers_Aosta
            End Get
        End Property

        Public ReadOnly Property Z8_ImpCre_AostaColumn() As DataColumn
            Get
                Return dcZ8_ImpCre_Aosta
            End Get
        End Property

        Public ReadOnly Property Z14_SommeColumn() As DataColumn
            Get
                Return dcZ14_Somme
            End Get
        End Property

        Public ReadOnly Property Z14_RitenColumn() As DataColumn
            Get
                Return dcZ14_Riten
            End Get
        End Property

        Public ReadOnly Property Z15_SommeColumn() As DataColumn
            Get
                Return dcZ15_Somme
            End Get
        End Property

        Public ReadOnly Property Z15_RitenColumn() As DataColumn
            Get
                Return dcZ15_Riten
            End Get
        End Property

        Public ReadOnly Property Z18_SommeColumn() As DataColumn
            Get
                Return dcZ18_Somme
            End Get
        End Property

        Public ReadOnly Property Z18_RitenColumn() As DataColumn
            Get
                Return dcZ18_Riten
            End Get
        End Property

        Public ReadOnly Property Z20_SommeColumn() As DataColumn
            Get
                Return dcZ20_Somme
            End Get
        End Property

        Public ReadOnly Property Z20_RitenColumn() As DataColumn
            Get
                Return dcZ20_Riten
            End Get
        End Property

        Public ReadOnly Property Z21_SommeColumn() As DataColumn
            Get
                Return dcZ21_Somme
            End Get
        End Property

        Public ReadOnly Property Z21_RitenColumn() As DataColumn
            Get
                Return dcZ21_Riten
            End Get
        End Property

        Public ReadOnly Property Z23_SommeColumn() As DataColumn
            Get
                Return dcZ23_Somme
            End Get
        End Property

        Public ReadOnly Property Z23_RitenColumn() As DataColumn
            Get
                Return dcZ23_Riten
            End Get
        End Property

        Public ReadOnly Property Z25_SommeColumn() As DataColumn
            Get
                Return dcZ25_Somme
            End Get
        End Property

        Public ReadOnly Property Z25_RitenColumn() As DataColumn
            Get
                Return dcZ25_Riten
            End Get
        End Property

        Public ReadOnly Property N_CreImpColumn() As DataColumn
            Get
                Return dcN_CreImp
            End Get
        End Property

        Public ReadOnly Property N_DiffColumn() As DataColumn
            Get
                Return dcN_Diff
            End Get
        End Property

        Public ReadOnly Property N_TotRitColumn() As DataColumn
            Get
                Return dcN_TotRit
            End Get
        End Property

        Public ReadOnly Property P_TotPlusColumn() As DataColumn
            Get
                Return dcP_TotPlus
            End Get
        End Property

        Public ReadOnly Property P_TotImpColumn() As DataColumn
            Get
                Return dcP_TotImp
            End Get
        End Property

        Public ReadOnly Property Z42Column() As DataColumn
            Get
                Return dcZ42
            End Get
        End Property

        Public ReadOnly Property Z43c1Column() As DataColumn
            Get
                Return dcZ43c1
            End Get
        End Property

        Public ReadOnly Property Z43c2Column() As DataColumn
            Get
                Return dcZ43c2
            End Get
        End Property

        Public ReadOnly Property Z43c3Column() As DataColumn
            Get
                Return dcZ43c3
            End Get
        End Property

        Public ReadOnly Property Z43c4Column() As DataColumn
            Get
                Return dcZ43c4
            End Get
        End Property

        Public ReadOnly Property Z43c5Column() As DataColumn
            Get
                Return dcZ43c5
            End Get
        End Property

        Public ReadOnly Property Z43c6Column() As DataColumn
            Get
                Return dcZ43c6
            End Get
        End Property

        Public ReadOnly Property Z43c7Column() As DataColumn
            Get
                Return dcZ43c7
            End Get
        End Property

        Public ReadOnly Property Z43c8Column() As DataColumn
            Get
                Return dcZ43c8
            End Get
        End Property

        Public ReadOnly Property NumProAColumn() As DataColumn
            Get
                Return dcNumProA
            End Get
        End Property

        Public ReadOnly Property NumProBColumn() As DataColumn
            Get
                Return dcNumProB
            End Get
        End Property

        Public ReadOnly Property NumProDColumn() As DataColumn
            Get
                Return dcNumProD
            End Get
        End Property

        Public ReadOnly Property NumProEColumn() As DataColumn
            Get
                Return dcNumProE
            End Get
        End Property

        Public ReadOnly Property NumProFColumn() As DataColumn
            Get
                Return dcNumProF
            End Get
        End Property

        Public ReadOnly Property NumProGColumn() As DataColumn
            Get
                Return dcNumProG
            End Get
        End Property

        Public ReadOnly Property NumProHColumn() As DataColumn
            Get
                Return dcNumProH
            End Get
        End Property

        Public ReadOnly Property NumProNColumn() As DataColumn
            Get
                Return dcNumProN
            End Get
        End Property

        Public ReadOnly Property NumProPColumn() As DataColumn
            Get
                Return dcNumProP
            End Get
        End Property

        ''' <summary>
        ''' As with Calc_ZColumn, writing through this column directly skips the allowed-value list
        ''' used by the EveEcc row property.
        ''' </summary>
        Public ReadOnly Property EveEccColumn() As DataColumn
            Get
                Return dcEveEcc
            End Get
        End Property

        Public ReadOnly Property NumProCColumn() As DataColumn
            Get
                Return dcNumProC
            End Get
        End Property

        Public ReadOnly Property SommeColumn() As DataColumn
            Get
                Return dcSomme
            End Get
        End Property

        Public ReadOnly Property RitenAColumn() As DataColumn
            Get
                Return dcRitenA
            End Get
        End Property

        Public ReadOnly Property AostaColumn() As DataColumn
            Get
                Return dcAosta
            End Get
        End Property

        Public ReadOnly Property RitenBColumn() As DataColumn
            Get
                Return dcRitenB
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArcColumn is the fourth and last key column, and its value comes last in
        ''' FindByKey.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' This column generates its own values, so code that needs a row's number reads it after
        ''' the row is created.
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
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not been
        ''' accepted yet. Count can therefore exceed the number of rows whose fields can be read. An
        ''' empty table gives 0.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Item is the Default property, so table(0) returns the first row. The index must be from
        ''' 0 to Count - 1; otherwise the row collection raises IndexOutOfRangeException. The cast
        ''' holds because rows of this table are created through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_016Row
            Get
                Return CType(MyBase.Rows(index), _760_016Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone returns a copy of the schema without rows. InitVars then rebinds the
        ''' clone's column fields, by name, to the columns the clone actually holds.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_016DataTable = CType(MyBase.Clone, _760_016DataTable)
            cln.InitVars()

            Return cln
        End Function

        ''' <summary>
        ''' Creates a detached row with this table's columns. The row is not in Rows until
        ''' Add_760_016Row, but Sys_Identity already has its generated value at this point.
        ''' </summary>
        Public Function New_760_016Row() As _760_016Row
            Return CType(MyBase.NewRow(), _760_016Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row at once instead of marking it Deleted, so no pending delete
        ''' remains for a later update to send. A deletion that must be tracked needs the row's
        ''' Delete method instead. A row that is not in this table makes the collection raise an
        ''' exception.
        ''' </summary>
        Public Sub Remove_760_016Row(ByVal row As _760_016Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row must come from this table's New_760_016Row and must not already be in a table.
        ''' With constraints on, a row whose four key values equal an existing row's raises
        ''' ConstraintException. A null key column or a null Sys_NumDic raises
        ''' NoNullAllowedException.
        ''' </summary>
        Public Sub Add_760_016Row(ByVal row As _760_016Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each walk Rows in order, returning each row as Object. Rows marked Deleted are
        ''' included, and reading their fields raises DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, so rows of this table are _760_016Row
        ''' instances. The casts in Item, New_760_016Row and FindByKey rely on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_016Row(builder)
        End Function

        ''' <summary>
        ''' Gives DataTable the element type for the row arrays it builds, for example in GetErrors,
        ''' so those arrays can be cast to _760_016Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_016Row)
        End Function

        ''' <summary>
        ''' Looks up a row by bridator primary key. The values must be given in the same order as the
        ''' constraint in InitClass. Returns Nothing when no row matches. Throws
        ''' MissingPrimaryKeyException if the table has no primary key, which can happen when
        ''' the columns came from a merged schema rather than InitClass.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_016Row

            ' For example, after adding a row with ChiavePadre "A001", ChiaveCustom "B01",
            ' ChiaveMov "C001" and Sys_NumArc "001", FindByKey("A001", "B01", "C001", "001")
            ' returns it. Swapping any two arguments searches for a different key and returns
            ' Nothing. String keys compare according to the table's CaseSensitive setting, which
            ' is False by default, so "a001" also matches.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_016Row)

        End Function

    End Class

    ''' <summary>
    ''' Typed row for table 760_016. Every property reads and writes bridator column through the
    ''' helpers in DataRowBase, passing the column name along with the value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_016Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table is cached once so each property can reach bridator column field without
        ''' a cast.
        ''' </summary>
        Private dt760_016 As _760_016DataTable

        ''' <summary>
        ''' DataTable calls this through NewRowFromBuilder. Me.Table is already set by the builder,
        ''' so the cast to the typed table succeeds, and it is done only once per row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_016 = CType(Me.Table, _760_016DataTable)
        End Sub

        ''' <summary>
        ''' Both the getter and the setter evaluate Me(column) first, so on a row marked Deleted
        ''' either one raises DeletedRowInaccessibleException before the helper runs. The FLAG
        ''' column holds at most 1 character.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_016.FLAGColumn), dt760_016.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.FLAGColumn), Value, dt760_016.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The DatVar column limits the stored value to 6 characters.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_016.DatVarColumn), dt760_016.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.DatVarColumn), Value, dt760_016.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The OraVar column limits the stored value to 4 characters.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_016.OraVarColumn), dt760_016.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.OraVarColumn), Value, dt760_016.OraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The FlagEdit column holds at most 1 character. No list of allowed values is checked
        ''' here.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_016.FlagEditColumn), dt760_016.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.FlagEditColumn), Value, dt760_016.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first key column. Changing it on a row already in the table re-checks
        ''' the key, so a value that makes all four key values equal another row's raises
        ''' ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_016.ChiavePadreColumn), dt760_016.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.ChiavePadreColumn), Value, dt760_016.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom is the second key column, with at most 3 characters. The same uniqueness
        ''' check applies when it changes.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_016.ChiaveCustomColumn), dt760_016.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.ChiaveCustomColumn), Value, dt760_016.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveMov is the third key column, with at most 4 characters.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_016.ChiaveMovColumn), dt760_016.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.ChiaveMovColumn), Value, dt760_016.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumQuadro is not part of the enforced key. Two rows may hold the same NumQuadro as long
        ''' as their four key values differ.
        ''' </summary>
        Public Property NumQuadro() As String
            Get
                Return GetFieldString(Me(dt760_016.NumQuadroColumn), dt760_016.NumQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.NumQuadroColumn), Value, dt760_016.NumQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The PrimoQuadro column holds at most 1 character, and no value list is checked.
        ''' </summary>
        Public Property PrimoQuadro() As String
            Get
                Return GetFieldString(Me(dt760_016.PrimoQuadroColumn), dt760_016.PrimoQuadroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.PrimoQuadroColumn), Value, dt760_016.PrimoQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter performs no check. A value outside 0 and 1 that was loaded or merged into the
        ''' column is returned as stored.
        ''' </summary>
        Public Property Calc_Z() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.Calc_ZColumn), dt760_016.Calc_ZColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' String.Contains is a substring test on "0|1". For an Int16, the only decimal
                ' texts found inside it are "0" and "1", so 1 passes, while 10 gives "10", which
                ' is not a substring, and 2 and -1 fail as well. Extending the literal needs care:
                ' with "0|10", the value 1 would also pass, because "1" is a substring of it. The
                ' split used by EveEcc avoids this.
                If Not "0|1".Contains(Value.ToString) Then
                    ' When a value is refused, the setter only shows the message. The column keeps
                    ' its previous value, and the caller gets no exception and no return value to
                    ' detect the refusal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Z della tabella 760_016", Value.ToString))
                Else
                    ' This branch is reached only for 0 or 1.
                    SetField(Me(dt760_016.Calc_ZColumn), Value, Me.dt760_016.Calc_ZColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Z1_CodFis column limits the value to 16 characters.
        ''' </summary>
        Public Property Z1_CodFis() As String
            Get
                Return GetFieldString(Me(dt760_016.Z1_CodFisColumn), dt760_016.Z1_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.Z1_CodFisColumn), Value, dt760_016.Z1_CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Decimal properties come in pairs: this writable one, and a read-only overload that takes
        ''' bolNegative. VB chooses between them by the argument list, so row.Z7_Somme and
        ''' row.Z7_Somme(True) read the same column.
        ''' </summary>
        Public Property Z7_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_SommeColumn), dt760_016.Z7_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z7_SommeColumn), Value, dt760_016.Z7_SommeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload only forwards bolNegative to GetFieldDec, where its effect is decided. No
        ''' writable overload takes the flag, so every assignment goes through the parameterless
        ''' property.
        ''' </summary>
        Public ReadOnly Property Z7_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_SommeColumn), dt760_016.Z7_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_RitenA() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_RitenAColumn), dt760_016.Z7_RitenAColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z7_RitenAColumn), Value, dt760_016.Z7_RitenAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_RitenA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_RitenAColumn), dt760_016.Z7_RitenAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z7_Aosta() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_AostaColumn), dt760_016.Z7_AostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z7_AostaColumn), Value, dt760_016.Z7_AostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_AostaColumn), dt760_016.Z7_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z7_RitenB is stored apart from Z7_RitenA. Neither property reads or adjusts the other.
        ''' </summary>
        Public Property Z7_RitenB() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_RitenBColumn), dt760_016.Z7_RitenBColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z7_RitenBColumn), Value, dt760_016.Z7_RitenBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z7_RitenB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z7_RitenBColumn), dt760_016.Z7_RitenBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z8_TotAcc, Z8_Vers and Z8_ImpCre are independent stored columns. Nothing in this class
        ''' derives one from the others, so any total must be kept consistent by the code that
        ''' writes them.
        ''' </summary>
        Public Property Z8_TotAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_TotAccColumn), dt760_016.Z8_TotAccColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z8_TotAccColumn), Value, dt760_016.Z8_TotAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_TotAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_TotAccColumn), dt760_016.Z8_TotAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_Vers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_VersColumn), dt760_016.Z8_VersColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z8_VersColumn), Value, dt760_016.Z8_VersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_Vers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_VersColumn), dt760_016.Z8_VersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_ImpCre() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_ImpCreColumn), dt760_016.Z8_ImpCreColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z8_ImpCreColumn), Value, dt760_016.Z8_ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_ImpCre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_ImpCreColumn), dt760_016.Z8_ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Aosta trio mirrors Z8_TotAcc, Z8_Vers and Z8_ImpCre in separate columns. Writing
        ''' one trio never changes the other.
        ''' </summary>
        Public Property Z8_TotAcc_Aosta() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_TotAcc_AostaColumn), dt760_016.Z8_TotAcc_AostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z8_TotAcc_AostaColumn), Value, dt760_016.Z8_TotAcc_AostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_TotAcc_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_TotAcc_AostaColumn), dt760_016.Z8_TotAcc_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_Vers_Aosta() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_Vers_AostaColumn), dt760_016.Z8_Vers_AostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z8_Vers_AostaColumn), Value, dt760_016.Z8_Vers_AostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_Vers_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_Vers_AostaColumn), dt760_016.Z8_Vers_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z8_ImpCre_Aosta() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_ImpCre_AostaColumn), dt760_016.Z8_ImpCre_AostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z8_ImpCre_AostaColumn), Value, dt760_016.Z8_ImpCre_AostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z8_ImpCre_Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z8_ImpCre_AostaColumn), dt760_016.Z8_ImpCre_AostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Somme and Riten pairs for Z14, Z15, Z18, Z20, Z21, Z23 and Z25 all follow this
        ''' pattern. This class applies no range or sign check, so negative amounts are passed to
        ''' SetField as given.
        ''' </summary>
        Public Property Z14_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z14_SommeColumn), dt760_016.Z14_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z14_SommeColumn), Value, dt760_016.Z14_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z14_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z14_SommeColumn), dt760_016.Z14_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z14_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z14_RitenColumn), dt760_016.Z14_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z14_RitenColumn), Value, dt760_016.Z14_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z14_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z14_RitenColumn), dt760_016.Z14_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z15_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z15_SommeColumn), dt760_016.Z15_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z15_SommeColumn), Value, dt760_016.Z15_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z15_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z15_SommeColumn), dt760_016.Z15_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z15_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z15_RitenColumn), dt760_016.Z15_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z15_RitenColumn), Value, dt760_016.Z15_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z15_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z15_RitenColumn), dt760_016.Z15_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z18_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z18_SommeColumn), dt760_016.Z18_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z18_SommeColumn), Value, dt760_016.Z18_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z18_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z18_SommeColumn), dt760_016.Z18_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z18_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z18_RitenColumn), dt760_016.Z18_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z18_RitenColumn), Value, dt760_016.Z18_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z18_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z18_RitenColumn), dt760_016.Z18_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z20_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z20_SommeColumn), dt760_016.Z20_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z20_SommeColumn), Value, dt760_016.Z20_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z20_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z20_SommeColumn), dt760_016.Z20_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z20_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z20_RitenColumn), dt760_016.Z20_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z20_RitenColumn), Value, dt760_016.Z20_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z20_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z20_RitenColumn), dt760_016.Z20_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z21_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z21_SommeColumn), dt760_016.Z21_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z21_SommeColumn), Value, dt760_016.Z21_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z21_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z21_SommeColumn), dt760_016.Z21_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z21_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z21_RitenColumn), dt760_016.Z21_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z21_RitenColumn), Value, dt760_016.Z21_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z21_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z21_RitenColumn), dt760_016.Z21_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z23_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z23_SommeColumn), dt760_016.Z23_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z23_SommeColumn), Value, dt760_016.Z23_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z23_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z23_SommeColumn), dt760_016.Z23_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z23_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z23_RitenColumn), dt760_016.Z23_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z23_RitenColumn), Value, dt760_016.Z23_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z23_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z23_RitenColumn), dt760_016.Z23_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z25_Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z25_SommeColumn), dt760_016.Z25_SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z25_SommeColumn), Value, dt760_016.Z25_SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z25_Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z25_SommeColumn), dt760_016.Z25_SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z25_Riten() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z25_RitenColumn), dt760_016.Z25_RitenColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z25_RitenColumn), Value, dt760_016.Z25_RitenColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z25_Riten(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z25_RitenColumn), dt760_016.Z25_RitenColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N_CreImp, N_Diff and N_TotRit are plain stored values. N_Diff is not computed here from
        ''' the other two.
        ''' </summary>
        Public Property N_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.N_CreImpColumn), dt760_016.N_CreImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.N_CreImpColumn), Value, dt760_016.N_CreImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.N_CreImpColumn), dt760_016.N_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N_Diff() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.N_DiffColumn), dt760_016.N_DiffColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.N_DiffColumn), Value, dt760_016.N_DiffColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N_Diff(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.N_DiffColumn), dt760_016.N_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N_TotRit() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.N_TotRitColumn), dt760_016.N_TotRitColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.N_TotRitColumn), Value, dt760_016.N_TotRitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N_TotRit(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.N_TotRitColumn), dt760_016.N_TotRitColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P_TotPlus and P_TotImp are separate stored Decimal columns with the usual pair of
        ''' accessors.
        ''' </summary>
        Public Property P_TotPlus() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.P_TotPlusColumn), dt760_016.P_TotPlusColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.P_TotPlusColumn), Value, dt760_016.P_TotPlusColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_TotPlus(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.P_TotPlusColumn), dt760_016.P_TotPlusColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P_TotImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.P_TotImpColumn), dt760_016.P_TotImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.P_TotImpColumn), Value, dt760_016.P_TotImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property P_TotImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.P_TotImpColumn), dt760_016.P_TotImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z42 has the same writable and bolNegative pair as the other Decimal properties.
        ''' </summary>
        Public Property Z42() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z42Column), dt760_016.Z42Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z42Column), Value, dt760_016.Z42Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z42(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z42Column), dt760_016.Z42Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Z43c1 through Z43c8 are eight parallel properties that differ only in the column they
        ''' address.
        ''' </summary>
        Public Property Z43c1() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c1Column), dt760_016.Z43c1Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c1Column), Value, dt760_016.Z43c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c1Column), dt760_016.Z43c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c2() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c2Column), dt760_016.Z43c2Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c2Column), Value, dt760_016.Z43c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c2Column), dt760_016.Z43c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c3() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c3Column), dt760_016.Z43c3Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c3Column), Value, dt760_016.Z43c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c3(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c3Column), dt760_016.Z43c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c4() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c4Column), dt760_016.Z43c4Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c4Column), Value, dt760_016.Z43c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c4Column), dt760_016.Z43c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c5() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c5Column), dt760_016.Z43c5Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c5Column), Value, dt760_016.Z43c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c5Column), dt760_016.Z43c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c6() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c6Column), dt760_016.Z43c6Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c6Column), Value, dt760_016.Z43c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c6(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c6Column), dt760_016.Z43c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c7() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c7Column), dt760_016.Z43c7Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c7Column), Value, dt760_016.Z43c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c7Column), dt760_016.Z43c7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Z43c8() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c8Column), dt760_016.Z43c8Column.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.Z43c8Column), Value, dt760_016.Z43c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Z43c8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.Z43c8Column), dt760_016.Z43c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Int16 NumPro properties have no bolNegative overload and no value check.
        ''' GetFieldShort decides what an unset column reads as.
        ''' </summary>
        Public Property NumProA() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProAColumn), dt760_016.NumProAColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProAColumn), Value, dt760_016.NumProAColumn.ColumnName)
            End Set
        End Property

        Public Property NumProB() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProBColumn), dt760_016.NumProBColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProBColumn), Value, dt760_016.NumProBColumn.ColumnName)
            End Set
        End Property

        Public Property NumProD() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProDColumn), dt760_016.NumProDColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProDColumn), Value, dt760_016.NumProDColumn.ColumnName)
            End Set
        End Property

        Public Property NumProE() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProEColumn), dt760_016.NumProEColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProEColumn), Value, dt760_016.NumProEColumn.ColumnName)
            End Set
        End Property

        Public Property NumProF() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProFColumn), dt760_016.NumProFColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProFColumn), Value, dt760_016.NumProFColumn.ColumnName)
            End Set
        End Property

        Public Property NumProG() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProGColumn), dt760_016.NumProGColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProGColumn), Value, dt760_016.NumProGColumn.ColumnName)
            End Set
        End Property

        Public Property NumProH() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProHColumn), dt760_016.NumProHColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProHColumn), Value, dt760_016.NumProHColumn.ColumnName)
            End Set
        End Property

        Public Property NumProN() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProNColumn), dt760_016.NumProNColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProNColumn), Value, dt760_016.NumProNColumn.ColumnName)
            End Set
        End Property

        Public Property NumProP() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProPColumn), dt760_016.NumProPColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProPColumn), Value, dt760_016.NumProPColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter performs no check. A value outside the list that was loaded or merged into
        ''' the column is returned as stored.
        ''' </summary>
        Public Property EveEcc() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.EveEccColumn), dt760_016.EveEccColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                ' The check is an exact match of the decimal text of Value against the entries
                ' of "0|1|2|99". Values 0, 1, 2 and 99 pass, while 3, 9 and 100 do not. As with
                ' Calc_Z, allowed values are changed by editing this literal.
                If Not "0|1|2|99".Split("|"c).Contains(Value.ToString) Then
                    ' A refused value only shows a modal message box. The field keeps bridator
                    ' previous value and no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EveEcc della tabella 760_016", Value.ToString))
                Else
                    ' This branch is reached only for 0, 1, 2 or 99.
                    SetField(Me(dt760_016.EveEccColumn), Value, Me.dt760_016.EveEccColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' NumProC behaves like the other NumPro properties, although its column comes after EveEcc
        ''' in ordinal order.
        ''' </summary>
        Public Property NumProC() As Int16
            Get
                Return GetFieldShort(Me(dt760_016.NumProCColumn), dt760_016.NumProCColumn.ColumnName)
            End Get
            Set(ByVal Value As Int16)
                SetField(Me(dt760_016.NumProCColumn), Value, dt760_016.NumProCColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The unprefixed Somme, RitenA, Aosta and RitenB are separate from Z7_Somme, Z7_RitenA,
        ''' Z7_Aosta and Z7_RitenB. Setting one set leaves the other unchanged.
        ''' </summary>
        Public Property Somme() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.SommeColumn), dt760_016.SommeColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.SommeColumn), Value, dt760_016.SommeColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Somme(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.SommeColumn), dt760_016.SommeColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitenA() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.RitenAColumn), dt760_016.RitenAColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.RitenAColumn), Value, dt760_016.RitenAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitenA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.RitenAColumn), dt760_016.RitenAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Aosta() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.AostaColumn), dt760_016.AostaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.AostaColumn), Value, dt760_016.AostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Aosta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.AostaColumn), dt760_016.AostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RitenB() As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.RitenBColumn), dt760_016.RitenBColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_016.RitenBColumn), Value, dt760_016.RitenBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RitenB(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_016.RitenBColumn), dt760_016.RitenBColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth key column, with at most 3 characters. Changing it on a row in
        ''' the table re-checks the key, so a value that makes the four key values equal another
        ''' row's raises ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_016.Sys_NumArcColumn), dt760_016.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_016.Sys_NumArcColumn), Value, dt760_016.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The column generates this value when the row is created, and an assignment overrides it
        ''' for this row only. Sys_Identity is not part of the key, so no uniqueness check runs when
        ''' it changes.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return GetFieldInt(Me(dt760_016.Sys_IdentityColumn), dt760_016.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_016.Sys_IdentityColumn), Value, dt760_016.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be assigned before the row is added, because the column refuses null and
        ''' has no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return GetFieldInt(Me(dt760_016.Sys_NumDicColumn), dt760_016.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                SetField(Me(dt760_016.Sys_NumDicColumn), Value, dt760_016.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

#End Region

End Class
