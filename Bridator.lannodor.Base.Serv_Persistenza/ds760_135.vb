' Defines a typed ADO.NET data set that holds one table, "760_135", whose columns are a set of
' short strings (four of them key fields), a Short limited to 0 or 1, a run of Long columns and
' three Sys_ columns. The outer class owns the table and builds it in one of two ways: from code
' (InitClass) or from an XML schema carried in serialization data. The nested table class declares
' the columns and caches one DataColumn field per column, and the nested row class reads and
' writes every value through those cached fields. Whenever Tables or Columns are replaced, as in
' deserialization, Merge or Clone, InitVars must run at both levels so the cached fields point at
' the live objects again. Rows come only from the table, and a four-column primary key backs
' FindByKey.
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable lets binary serialization carry the data set; on the way back in it arrives through
''' the protected constructor below. DebuggerStepThrough makes the debugger step over this class's
''' members, and the nested classes repeat the attribute so their accessors are skipped too.
''' </summary>
<Serializable(), DebuggerStepThrough()> Public Class ds760_135
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table. InitClass creates it and InitVars re-reads it
    ''' from Tables by name, so it is Nothing only when Tables holds no table named "760_135".
    ''' </summary>
    Dim dt760_135 As _760_135DataTable


    ''' <summary>
    ''' Builds the whole schema in code, with no serialization data involved: name, constraint
    ''' enforcement, the table, its columns and its primary key.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Runs after MyBase.New so the base Tables collection exists when InitClass adds the table
        ' to it.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserializing constructor. It rebuilds the schema first and then loads the rows, because the
    ''' rows can only be read into columns that already exist.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' SerializationInfo.GetValue throws when there is no "XmlSchema" entry at all. The Nothing
        ' test below only catches an entry that was stored as null, and in that case the schema is
        ' built from code instead.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        If Not (strSchema Is Nothing) Then
            ' A scratch DataSet receives the schema text. Only structure is read here; the rows
            ' come later from GetSerializationData.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The table starts with no columns because the DataTable constructor copies only
            ' the name. Bridator columns arrive through the Merge below.
            If Not (ds.Tables("760_135") Is Nothing) Then Tables.Add(New _760_135DataTable(ds.Tables("760_135")))
            ' The name comes from the serialized schema, so a data set that was renamed before
            ' serialization keeps that name instead of falling back to "ds760_135".
            Me.DataSetName = ds.DataSetName
            ' Constraint enforcement is copied from the sender. If the sender had it turned off,
            ' rows that break the four-column key can be loaded without an error.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add copies into this data set every table and column from the
            ' scratch schema that it lacks. This is how the bare typed table added above gets its
            ' columns; the scratch set carries no rows, so only structure is merged.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the Merge. Before it the typed table has no columns, so every cached
            ' column field would come out Nothing.
            InitVars()
        Else
            ' With no schema text, the schema is built from code exactly as in the public
            ' constructor.
            InitClass()
        End If
        ' Reads the serialized rows into the tables prepared above. Moving it before the schema
        ' steps would leave the rows with no columns to land in.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the typed table from Tables by name, then lets the table re-read bridator column
    ''' fields. Call it after any operation that replaces Tables.
    ''' </summary>
    Friend Sub InitVars()
        ' The lookup is by name. A missing table casts to Nothing, while a table under that name
        ' of another type makes CType throw InvalidCastException.
        dt760_135 = CType(Tables("760_135"), _760_135DataTable)
        ' Passes the re-read on to the table level, so the column fields follow the columns that
        ' now belong to it.
        If Not (dt760_135 Is Nothing) Then dt760_135.InitVars()
    End Sub

    Private Sub InitClass()
        ' Default name for a data set built in code; the deserializing path overwrites it with the
        ' serialized one.
        Me.DataSetName = "ds760_135"
        ' With enforcement on, the unique constraint built by the table rejects duplicate keys as
        ' soon as a row is added or changed.
        Me.EnforceConstraints = True
        ' The field is set before Tables.Add, so the _760_135 property and Tables("760_135") refer
        ' to the same object from the start.
        dt760_135 = New _760_135DataTable()
        Tables.Add(dt760_135)
    End Sub

    ''' <summary>
    ''' Returning False stops Tables from being persisted as a separate property of this class. The
    ''' schema is rebuilt by the constructors instead: InitClass in code, or the XmlSchema entry on
    ''' deserialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning for Relations. This data set defines no relations anyway.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Finds a table by its exact runtime type instead of by name and returns it typed as
    ''' DataTableBase.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim objTable As DataTable

        For Each objTable In Tables
            ' Is compares exact types, so base types do not match.
            ' GetTabellaByType(GetType(_760_135DataTable)) returns the single table, while
            ' GetTabellaByType(GetType(DataTableBase)) returns Nothing even though the table
            ' derives from it.
            If objTable.GetType Is objtype Then Return CType(objTable, DataTableBase)
        Next
        ' Reached when no table has that type, including when Tables is empty.
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field rather than searching Tables. If Tables is replaced without a
    ''' following InitVars, this property can point at a table that is no longer in the set.
    ''' </summary>
    Public ReadOnly Property _760_135() As _760_135DataTable
        Get
            Return dt760_135
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' The base Clone copies the structure into a new ds760_135 and leaves the rows behind. The
        ' copy's tables are its own objects, so its cached field has to be re-read.
        Dim cln As ds760_135 = CType(MyBase.Clone, ds760_135)
        ' After InitVars the clone's _760_135 property and the column fields of its table point at
        ' the clone's own objects rather than at this instance's.
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table with one cached DataColumn per column. It implements IEnumerable so callers can
    ''' use For Each directly on the table instead of on Rows.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_135DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' The cached column fields are declared in the same order that InitClass adds the columns.
        ''' InitClass fills them when it builds the columns, and InitVars fills them when the
        ''' columns come from somewhere else; every row accessor and every *Column property reads
        ''' through them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        Private dcCalc_Q As DataColumn
        Private dcBarRiep As DataColumn
        Private dcCodFisFunz As DataColumn
        Private dcIK1 As DataColumn
        Private dcIK2 As DataColumn
        Private dcIK3 As DataColumn
        Private dcIK4Ric As DataColumn
        Private dcIK4Appr As DataColumn
        Private dcIK4Contr As DataColumn
        Private dcIK4 As DataColumn
        Private dcIK5 As DataColumn
        Private dcIK6 As DataColumn
        Private dcIK7 As DataColumn
        Private dcIK8 As DataColumn
        Private dcIK9 As DataColumn
        Private dcIK10 As DataColumn
        Private dcIK11 As DataColumn
        Private dcIK12 As DataColumn
        Private dcIK13 As DataColumn
        Private dcIK14 As DataColumn
        Private dcIK15 As DataColumn
        Private dcIK16 As DataColumn
        Private dcIK17 As DataColumn
        Private dcIK18 As DataColumn
        Private dcIK19 As DataColumn
        Private dcIK20Ric As DataColumn
        Private dcIK20Ass As DataColumn
        Private dcIK20Appr As DataColumn
        Private dcIK20Contr As DataColumn
        Private dcIK20 As DataColumn
        Private dcIK21 As DataColumn
        Private dcIK22 As DataColumn
        Private dcIK23 As DataColumn
        Private dcIK24Ass As DataColumn
        Private dcIK24Appr As DataColumn
        Private dcIK24Contr As DataColumn
        Private dcIK24 As DataColumn
        Private dcIK25 As DataColumn
        Private dcIR25 As DataColumn
        Private dcCreRivAttiRec As DataColumn
        Private dcIK20Residuo As DataColumn
        Private dcIK24Residuo As DataColumn
        Private dcIK19PatentBox As DataColumn
        ''' <summary>
        ''' The three Sys_ fields: one is part of the primary key, one is an auto-increment counter
        ''' and one is a required integer.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        Friend Sub New()
            ' "760_135" is the name that ds760_135.InitVars and the deserializing constructor look
            ' up in Tables. Renaming it in one place only leaves the typed field Nothing.
            MyBase.New("760_135")
            ' Adds all columns and the key constraint, so a table made with this constructor is
            ' complete on its own.
            InitClass()
            ' Sets five properties inherited from DataTableBase. The other constructor sets the
            ' same values, so a change here must be made there too, or tables built by
            ' deserialization will differ from tables built in code.
            NomeDatabase = "TELROTRO-2023" : YearForDbUnico = "2023" : Schema = "" : OrdineAggiornamento = 0 : ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used by deserialization. Of the passed table it uses only TableName and skips InitClass,
        ''' so the result has no columns or constraint until a Merge adds them and InitVars binds
        ''' the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023" : YearForDbUnico = "2023" : Schema = "" : OrdineAggiornamento = 0 : ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Re-binds each cached field by column name. The DataColumnCollection indexer returns
        ''' Nothing for a name it does not hold, so a missing column does not fail here; it fails
        ''' later, when a row accessor for that column passes Nothing to the row indexer.
        ''' </summary>
        Friend Sub InitVars()
            ' The names must match those used in InitClass character for character. A column
            ' renamed in only one of the two places leaves its field Nothing after deserialization
            ' or Clone.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcChiaveMov = MyBase.Columns("ChiaveMov")
            dcCalc_Q = MyBase.Columns("Calc_Q")
            dcBarRiep = MyBase.Columns("BarRiep")
            dcCodFisFunz = MyBase.Columns("CodFisFunz")
            dcIK1 = MyBase.Columns("IK1")
            dcIK2 = MyBase.Columns("IK2")
            dcIK3 = MyBase.Columns("IK3")
            dcIK4Ric = MyBase.Columns("IK4Ric")
            dcIK4Appr = MyBase.Columns("IK4Appr")
            dcIK4Contr = MyBase.Columns("IK4Contr")
            dcIK4 = MyBase.Columns("IK4")
            dcIK5 = MyBase.Columns("IK5")
            dcIK6 = MyBase.Columns("IK6")
            dcIK7 = MyBase.Columns("IK7")
            dcIK8 = MyBase.Columns("IK8")
            dcIK9 = MyBase.Columns("IK9")
            dcIK10 = MyBase.Columns("IK10")
            dcIK11 = MyBase.Columns("IK11")
            dcIK12 = MyBase.Columns("IK12")
            dcIK13 = MyBase.Columns("IK13")
            dcIK14 = MyBase.Columns("IK14")
            dcIK15 = MyBase.Columns("IK15")
            dcIK16 = MyBase.Columns("IK16")
            dcIK17 = MyBase.Columns("IK17")
            dcIK18 = MyBase.Columns("IK18")
            dcIK19 = MyBase.Columns("IK19")
            dcIK20Ric = MyBase.Columns("IK20Ric")
            dcIK20Ass = MyBase.Columns("IK20Ass")
            dcIK20Appr = MyBase.Columns("IK20Appr")
            dcIK20Contr = MyBase.Columns("IK20Contr")
            dcIK20 = MyBase.Columns("IK20")
            dcIK21 = MyBase.Columns("IK21")
            dcIK22 = MyBase.Columns("IK22")
            dcIK23 = MyBase.Columns("IK23")
            dcIK24Ass = MyBase.Columns("IK24Ass")
            dcIK24Appr = MyBase.Columns("IK24Appr")
            dcIK24Contr = MyBase.Columns("IK24Contr")
            dcIK24 = MyBase.Columns("IK24")
            dcIK25 = MyBase.Columns("IK25")
            dcIR25 = MyBase.Columns("IR25")
            dcCreRivAttiRec = MyBase.Columns("CreRivAttiRec")
            dcIK20Residuo = MyBase.Columns("IK20Residuo")
            dcIK24Residuo = MyBase.Columns("IK24Residuo")
            dcIK19PatentBox = MyBase.Columns("IK19PatentBox")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            ' Last lookup. The order of the lookups does not matter, since each one is by name.
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Builds the columns in code. The order of the Columns.Add calls fixes each column's
        ''' ordinal, and the constraint comes last because its columns must already belong to this
        ''' table.
        ''' </summary>
        Private Sub InitClass()
            ' Every column uses MappingType.Element, so XML written from the data set puts each
            ' value in a child element rather than in an attribute.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' For string columns DataColumn enforces MaxLength itself. Here any value longer than
            ' 1 character, such as "AB", is rejected with an ArgumentException once it reaches the
            ' column.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 6 characters; a 7-character string is rejected by the column.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 4 characters.
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 4 characters; this is the first of the key columns.
            dcChiavePadre.MaxLength = 4
            ' The "PK" entry is only metadata stored on the column; nothing in this file reads it.
            ' The actual key is the UniqueConstraint at the end of InitClass, which covers a
            ' different set of columns.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 3 characters; second key column.
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcChiaveMov = New DataColumn("ChiaveMov", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 4 characters; third key column.
            dcChiaveMov.MaxLength = 4
            dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveMov)
            ' A Short with no length limit at the column level. Its row setter accepts only 0 and
            ' 1.
            dcCalc_Q = New DataColumn("Calc_Q", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_Q)
            dcBarRiep = New DataColumn("BarRiep", GetType(String), Nothing, System.Data.MappingType.Element)
            dcBarRiep.MaxLength = 1
            MyBase.Columns.Add(dcBarRiep)
            dcCodFisFunz = New DataColumn("CodFisFunz", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 16 characters. It carries the "PK" metadata but is not one of the four columns
            ' in the table's unique constraint.
            dcCodFisFunz.MaxLength = 16
            dcCodFisFunz.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcCodFisFunz)
            ' The IK, IR and CreRivAttiRec columns are all Long, have no MaxLength and keep
            ' AllowDBNull at its default of True, so a new row holds DBNull in each of them until
            ' it is set.
            dcIK1 = New DataColumn("IK1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK1)
            dcIK2 = New DataColumn("IK2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK2)
            dcIK3 = New DataColumn("IK3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK3)
            ' The Ric, Appr and Contr columns are stored next to IK4 as separate columns; no
            ' expression ties them to IK4.
            dcIK4Ric = New DataColumn("IK4Ric", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK4Ric)
            dcIK4Appr = New DataColumn("IK4Appr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK4Appr)
            dcIK4Contr = New DataColumn("IK4Contr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK4Contr)
            dcIK4 = New DataColumn("IK4", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK4)
            dcIK5 = New DataColumn("IK5", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK5)
            dcIK6 = New DataColumn("IK6", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK6)
            dcIK7 = New DataColumn("IK7", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK7)
            dcIK8 = New DataColumn("IK8", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK8)
            dcIK9 = New DataColumn("IK9", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK9)
            dcIK10 = New DataColumn("IK10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK10)
            dcIK11 = New DataColumn("IK11", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK11)
            dcIK12 = New DataColumn("IK12", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK12)
            dcIK13 = New DataColumn("IK13", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK13)
            dcIK14 = New DataColumn("IK14", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK14)
            dcIK15 = New DataColumn("IK15", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK15)
            dcIK16 = New DataColumn("IK16", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK16)
            dcIK17 = New DataColumn("IK17", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK17)
            dcIK18 = New DataColumn("IK18", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK18)
            dcIK19 = New DataColumn("IK19", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK19)
            ' IK20 has four companion columns (Ric, Ass, Appr, Contr), added just before IK20
            ' itself; each is a separate column.
            dcIK20Ric = New DataColumn("IK20Ric", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK20Ric)
            dcIK20Ass = New DataColumn("IK20Ass", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK20Ass)
            dcIK20Appr = New DataColumn("IK20Appr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK20Appr)
            dcIK20Contr = New DataColumn("IK20Contr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK20Contr)
            dcIK20 = New DataColumn("IK20", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK20)
            dcIK21 = New DataColumn("IK21", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK21)
            dcIK22 = New DataColumn("IK22", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK22)
            dcIK23 = New DataColumn("IK23", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK23)
            ' The IK24 group has three companion columns and no Ric column, unlike IK20.
            dcIK24Ass = New DataColumn("IK24Ass", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK24Ass)
            dcIK24Appr = New DataColumn("IK24Appr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK24Appr)
            dcIK24Contr = New DataColumn("IK24Contr", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK24Contr)
            dcIK24 = New DataColumn("IK24", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK24)
            dcIK25 = New DataColumn("IK25", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK25)
            dcIR25 = New DataColumn("IR25", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIR25)
            dcCreRivAttiRec = New DataColumn("CreRivAttiRec", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCreRivAttiRec)
            ' The two Residuo columns and IK19PatentBox are added after IR25 and CreRivAttiRec, so
            ' their ordinals come after the numbered IK run rather than next to IK19, IK20 and
            ' IK24.
            dcIK20Residuo = New DataColumn("IK20Residuo", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK20Residuo)
            dcIK24Residuo = New DataColumn("IK24Residuo", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK24Residuo)
            dcIK19PatentBox = New DataColumn("IK19PatentBox", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIK19PatentBox)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' Up to 3 characters. Although its name starts with Sys_, it is the fourth part of the
            ' primary key.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable, but rows do not need to set it, because auto-increment supplies a
            ' value on NewRow.
            dcSys_Identity.AllowDBNull = False
            ' Seed 1 and step 1: the first row created in a fresh table gets 1 and the next gets
            ' 2. The value is assigned when the row is created, so a row that is created but never
            ' added still uses up a number.
            dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Non-nullable with no default and no auto-increment, so a row must have Sys_NumDic
            ' set before it is added, or the add fails.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes this the table's primary key over ChiavePadre, ChiaveCustom,
            ' ChiaveMov and Sys_NumArc. While EnforceConstraints is on, two rows with the same
            ' four values cannot coexist, and FindByKey depends on this key.
            Constraints.Add(New UniqueConstraint("Uqc760_135", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' Each *Column property returns its cached field. That field is Nothing for a column
        ''' InitVars did not find, and can be stale if Columns changed after the last InitVars.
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

        Public ReadOnly Property Calc_QColumn() As DataColumn
            Get
                Return dcCalc_Q
            End Get
        End Property

        Public ReadOnly Property BarRiepColumn() As DataColumn
            Get
                Return dcBarRiep
            End Get
        End Property

        Public ReadOnly Property CodFisFunzColumn() As DataColumn
            Get
                Return dcCodFisFunz
            End Get
        End Property

        Public ReadOnly Property IK1Column() As DataColumn
            Get
                Return dcIK1
            End Get
        End Property

        Public ReadOnly Property IK2Column() As DataColumn
            Get
                Return dcIK2
            End Get
        End Property

        Public ReadOnly Property IK3Column() As DataColumn
            Get
                Return dcIK3
            End Get
        End Property

        Public ReadOnly Property IK4RicColumn() As DataColumn
            Get
                Return dcIK4Ric
            End Get
        End Property

        Public ReadOnly Property IK4ApprColumn() As DataColumn
            Get
                Return dcIK4Appr
            End Get
        End Property

        Public ReadOnly Property IK4ContrColumn() As DataColumn
            Get
                Return dcIK4Contr
            End Get
        End Property

        Public ReadOnly Property IK4Column() As DataColumn
            Get
                Return dcIK4
            End Get
        End Property

        Public ReadOnly Property IK5Column() As DataColumn
            Get
                Return dcIK5
            End Get
        End Property

        Public ReadOnly Property IK6Column() As DataColumn
            Get
                Return dcIK6
            End Get
        End Property

        Public ReadOnly Property IK7Column() As DataColumn
            Get
                Return dcIK7
            End Get
        End Property

        Public ReadOnly Property IK8Column() As DataColumn
            Get
                Return dcIK8
            End Get
        End Property

        Public ReadOnly Property IK9Column() As DataColumn
            Get
                Return dcIK9
            End Get
        End Property

        Public ReadOnly Property IK10Column() As DataColumn
            Get
                Return dcIK10
            End Get
        End Property

        Public ReadOnly Property IK11Column() As DataColumn
            Get
                Return dcIK11
            End Get
        End Property

        Public ReadOnly Property IK12Column() As DataColumn
            Get
                Return dcIK12
            End Get
        End Property

        Public ReadOnly Property IK13Column() As DataColumn
            Get
                Return dcIK13
            End Get
        End Property

        Public ReadOnly Property IK14Column() As DataColumn
            Get
                Return dcIK14
            End Get
        End Property

        Public ReadOnly Property IK15Column() As DataColumn
            Get
                Return dcIK15
            End Get
        End Property

        Public ReadOnly Property IK16Column() As DataColumn
            Get
                Return dcIK16
            End Get
        End Property

        Public ReadOnly Property IK17Column() As DataColumn
            Get
                Return dcIK17
            End Get
        End Property

        Public ReadOnly Property IK18Column() As DataColumn
            Get
                Return dcIK18
            End Get
        End Property

        Public ReadOnly Property IK19Column() As DataColumn
            Get
                Return dcIK19
            End Get
        End Property

        Public ReadOnly Property IK20RicColumn() As DataColumn
            Get
                Return dcIK20Ric
            End Get
        End Property

        Public ReadOnly Property IK20AssColumn() As DataColumn
            Get
                Return dcIK20Ass
            End Get
        End Property

        Public ReadOnly Property IK20ApprColumn() As DataColumn
            Get
                Return dcIK20Appr
            End Get
        End Property

        Public ReadOnly Property IK20ContrColumn() As DataColumn
            Get
                Return dcIK20Contr
            End Get
        End Property

        Public ReadOnly Property IK20Column() As DataColumn
            Get
                Return dcIK20
            End Get
        End Property

        Public ReadOnly Property IK21Column() As DataColumn
            Get
                Return dcIK21
            End Get
        End Property

        Public ReadOnly Property IK22Column() As DataColumn
            Get
                Return dcIK22
            End Get
        End Property

        Public ReadOnly Property IK23Column() As DataColumn
            Get
                Return dcIK23
            End Get
        End Property

        Public ReadOnly Property IK24AssColumn() As DataColumn
            Get
                Return dcIK24Ass
            End Get
        End Property

        Public ReadOnly Property IK24ApprColumn() As DataColumn
            Get
                Return dcIK24Appr
            End Get
        End Property

        Public ReadOnly Property IK24ContrColumn() As DataColumn
            Get
                Return dcIK24Contr
            End Get
        End Property

        Public ReadOnly Property IK24Column() As DataColumn
            Get
                Return dcIK24
            End Get
        End Property

        Public ReadOnly Property IK25Column() As DataColumn
            Get
                Return dcIK25
            End Get
        End Property

        Public ReadOnly Property IR25Column() As DataColumn
            Get
                Return dcIR25
            End Get
        End Property

        Public ReadOnly Property CreRivAttiRecColumn() As DataColumn
            Get
                Return dcCreRivAttiRec
            End Get
        End Property

        Public ReadOnly Property IK20ResiduoColumn() As DataColumn
            Get
                Return dcIK20Residuo
            End Get
        End Property

        Public ReadOnly Property IK24ResiduoColumn() As DataColumn
            Get
                Return dcIK24Residuo
            End Get
        End Property

        Public ReadOnly Property IK19PatentBoxColumn() As DataColumn
            Get
                Return dcIK19PatentBox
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
        ''' Same as Rows.Count; it includes rows marked deleted that are still in the collection.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The default indexer, so table(i) works. It takes a zero-based position and throws for an
        ''' index outside 0 to Count - 1: with 3 rows, table(2) is the last and table(3) throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_135Row
            Get
                ' The cast always holds because NewRowFromBuilder creates only _760_135Row
                ' objects.
                Return CType(Rows(index), _760_135Row)
            End Get
        End Property

        ''' <summary>
        ''' Same reason as the dataset Clone: the copy needs bridator column fields re-read from bridator
        ''' own Columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' The base Clone gives a table of this type that has the structure but no rows.
            Dim cln As _760_135DataTable = CType(MyBase.Clone, _760_135DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The row it returns is detached: it has every column and an auto-increment Sys_Identity,
        ''' but is not in Rows until Add_760_135Row is called with it.
        ''' </summary>
        Public Function New_760_135Row() As _760_135Row
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row cannot fail.
            Return CType(NewRow, _760_135Row)
        End Function

        Public Sub Remove_760_135Row(ByVal row As _760_135Row)
            ' Rows.Remove takes the row out of the collection altogether, without marking it
            ' deleted. A later update therefore has no deleted row to act on; use the row's Delete
            ' for that.
            Rows.Remove(row)
        End Sub

        Public Sub Add_760_135Row(ByVal row As _760_135Row)
            ' Adding checks the row against the table: it is rejected when Sys_NumDic is null,
            ' when its four key values duplicate another row while enforcement is on, or when it
            ' already belongs to a table.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Delegates to Rows, so the items are _760_135Row objects typed only as Object; For
            ' Each callers have to cast or declare the loop variable with the row type.
            Return Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base DataTable calls this whenever it needs a row object, including for NewRow
            ' and when loading or merging rows, which is why every row in this table is a
            ' _760_135Row.
            Return New _760_135Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' Reports the row type to the base table, so the row arrays it builds, such as those
            ' returned by Select, can hold _760_135Row.
            Return GetType(_760_135Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_135Row
            ' The values must follow the constraint's column order. FindByKey("0001", "001",
            ' "0002", "001") returns the row whose ChiavePadre, ChiaveCustom, ChiaveMov and
            ' Sys_NumArc hold those four strings, or Nothing if there is none; Rows.Find throws
            ' when the table has no primary key.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_135Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row. Each property maps one column to a DataRowBase helper: GetField* for reading,
    ''' with the helper chosen by the column's type, and SetField for writing, always given the
    ''' column name along with the value.
    ''' </summary>
    <DebuggerStepThrough()> Public Class _760_135Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, taken once in the constructor; it gives each
        ''' accessor the cached column objects.
        ''' </summary>
        Private dt760_135 As ds760_135._760_135DataTable


        ''' <summary>
        ''' Only the table creates rows, through NewRowFromBuilder. The builder ties the row to
        ''' bridator table for the row's whole life.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set from the builder at this point, so the cast to the typed
            ' table succeeds. If that table's InitVars has not run, every accessor receives a
            ' Nothing column.
            dt760_135 = CType(Me.Table, _760_135DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The getter passes the current raw value, which may be DBNull, and the column
                ' name to GetFieldString, and returns whatever that helper makes of it.
                Return GetFieldString(Me(dt760_135.FLAGColumn), dt760_135.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField rather than straight to the indexer. The 1-character
                ' MaxLength of FLAG still applies when the value reaches the column.
                SetField(Me(dt760_135.FLAGColumn), Value, dt760_135.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dt760_135.DatVarColumn), dt760_135.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' DatVar holds at most 6 characters and OraVar at most 4, as set in InitClass.
                SetField(Me(dt760_135.DatVarColumn), Value, dt760_135.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dt760_135.OraVarColumn), dt760_135.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_135.OraVarColumn), Value, dt760_135.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dt760_135.FlagEditColumn), dt760_135.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_135.FlagEditColumn), Value, dt760_135.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_135.ChiavePadreColumn), dt760_135.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' A key column. Changing it on a row that is already in the table re-checks the
                ' unique constraint, and a value that makes the four key values equal another
                ' row's raises ConstraintException while enforcement is on.
                SetField(Me(dt760_135.ChiavePadreColumn), Value, dt760_135.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_135.ChiaveCustomColumn), dt760_135.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Second key column, up to 3 characters; the same constraint check applies.
                SetField(Me(dt760_135.ChiaveCustomColumn), Value, dt760_135.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_135.ChiaveMovColumn), dt760_135.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Third key column, up to 4 characters.
                SetField(Me(dt760_135.ChiaveMovColumn), Value, dt760_135.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        Public Property Calc_Q() As Short
            Get
                ' Read through GetFieldShort, the Short counterpart of the string helper.
                Return GetFieldShort(Me(dt760_135.Calc_QColumn), dt760_135.Calc_QColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Value is turned into text and looked for inside "0|1". Value 1 gives "1", which
                ' is found, so it is stored; 2 gives "2", 10 gives "10" and -1 gives "-1", none of
                ' which is found. So only 0 and 1 get through.
                If ("0|1".Contains(Value.ToString())) Then
                    SetField(Me(dt760_135.Calc_QColumn), Value, dt760_135.Calc_QColumn.ColumnName)
                Else
                    ' A rejected value opens a modal message box and leaves the column unchanged.
                    ' No exception reaches the caller, who can only detect the rejection by
                    ' reading the property back.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_Q della tabella 760_135", Value.ToString))
                End If
            End Set
        End Property

        Public Property BarRiep() As String
            Get
                Return GetFieldString(Me(dt760_135.BarRiepColumn), dt760_135.BarRiepColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_135.BarRiepColumn), Value, dt760_135.BarRiepColumn.ColumnName)
            End Set
        End Property

        Public Property CodFisFunz() As String
            Get
                Return GetFieldString(Me(dt760_135.CodFisFunzColumn), dt760_135.CodFisFunzColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Up to 16 characters. It is not part of the primary key, so duplicate values
                ' across rows are allowed by this table.
                SetField(Me(dt760_135.CodFisFunzColumn), Value, dt760_135.CodFisFunzColumn.ColumnName)
            End Set
        End Property

        Public Property IK1() As Long
            Get
                ' The parameterless read always passes False as the third argument to
                ' GetFieldlong; the overload below lets the caller choose that argument.
                Return GetFieldlong(Me(dt760_135.IK1Column), dt760_135.IK1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes the Long through SetField. There is no range or sign check at this level.
                SetField(Me(dt760_135.IK1Column), Value, dt760_135.IK1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload of IK1 on the same column that forwards bolNegative to
        ''' GetFieldlong. Because it is read-only, assignments must use the parameterless IK1. The
        ''' same pair of properties repeats for every Long column below.
        ''' </summary>
        Public ReadOnly Property IK1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK1Column), dt760_135.IK1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK2() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK2Column), dt760_135.IK2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK2Column), Value, dt760_135.IK2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK2Column), dt760_135.IK2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK3() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK3Column), dt760_135.IK3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK3Column), Value, dt760_135.IK3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK3Column), dt760_135.IK3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK4Ric() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4RicColumn), dt760_135.IK4RicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' IK4Ric, IK4Appr, IK4Contr and IK4 are written independently. Nothing in this
                ' class derives one from another, so keeping them consistent is up to whoever sets
                ' them.
                SetField(Me(dt760_135.IK4RicColumn), Value, dt760_135.IK4RicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4RicColumn), dt760_135.IK4RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK4Appr() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4ApprColumn), dt760_135.IK4ApprColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK4ApprColumn), Value, dt760_135.IK4ApprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4Appr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4ApprColumn), dt760_135.IK4ApprColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK4Contr() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4ContrColumn), dt760_135.IK4ContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK4ContrColumn), Value, dt760_135.IK4ContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4Contr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4ContrColumn), dt760_135.IK4ContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK4() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4Column), dt760_135.IK4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK4Column), Value, dt760_135.IK4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK4Column), dt760_135.IK4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK5() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK5Column), dt760_135.IK5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK5Column), Value, dt760_135.IK5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK5Column), dt760_135.IK5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK6() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK6Column), dt760_135.IK6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK6Column), Value, dt760_135.IK6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK6Column), dt760_135.IK6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK7() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK7Column), dt760_135.IK7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK7Column), Value, dt760_135.IK7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK7Column), dt760_135.IK7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK8() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK8Column), dt760_135.IK8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK8Column), Value, dt760_135.IK8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK8Column), dt760_135.IK8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK9() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK9Column), dt760_135.IK9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK9Column), Value, dt760_135.IK9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK9Column), dt760_135.IK9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK10() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK10Column), dt760_135.IK10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every Long property, IK10 has no check on its setter, unlike Calc_Q.
                SetField(Me(dt760_135.IK10Column), Value, dt760_135.IK10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK10Column), dt760_135.IK10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK11() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK11Column), dt760_135.IK11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK11Column), Value, dt760_135.IK11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK11Column), dt760_135.IK11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK12() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK12Column), dt760_135.IK12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK12Column), Value, dt760_135.IK12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK12Column), dt760_135.IK12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK13() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK13Column), dt760_135.IK13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK13Column), Value, dt760_135.IK13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK13Column), dt760_135.IK13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK14() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK14Column), dt760_135.IK14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK14Column), Value, dt760_135.IK14Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK14Column), dt760_135.IK14Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK15() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK15Column), dt760_135.IK15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK15Column), Value, dt760_135.IK15Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK15Column), dt760_135.IK15Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK16() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK16Column), dt760_135.IK16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK16Column), Value, dt760_135.IK16Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK16Column), dt760_135.IK16Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK17() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK17Column), dt760_135.IK17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK17Column), Value, dt760_135.IK17Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK17Column), dt760_135.IK17Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK18() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK18Column), dt760_135.IK18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK18Column), Value, dt760_135.IK18Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK18Column), dt760_135.IK18Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK19() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK19Column), dt760_135.IK19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK19Column), Value, dt760_135.IK19Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK19Column), dt760_135.IK19Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK20Ric() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20RicColumn), dt760_135.IK20RicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The IK20 group (Ric, Ass, Appr, Contr and IK20) follows the same rule as the IK4
                ' group: each property touches only its own column.
                SetField(Me(dt760_135.IK20RicColumn), Value, dt760_135.IK20RicColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20Ric(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20RicColumn), dt760_135.IK20RicColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK20Ass() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20AssColumn), dt760_135.IK20AssColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK20AssColumn), Value, dt760_135.IK20AssColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20Ass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20AssColumn), dt760_135.IK20AssColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK20Appr() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20ApprColumn), dt760_135.IK20ApprColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK20ApprColumn), Value, dt760_135.IK20ApprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20Appr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20ApprColumn), dt760_135.IK20ApprColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK20Contr() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20ContrColumn), dt760_135.IK20ContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK20ContrColumn), Value, dt760_135.IK20ContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20Contr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20ContrColumn), dt760_135.IK20ContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK20() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20Column), dt760_135.IK20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK20Column), Value, dt760_135.IK20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20Column), dt760_135.IK20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK21() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK21Column), dt760_135.IK21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK21Column), Value, dt760_135.IK21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK21Column), dt760_135.IK21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK22() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK22Column), dt760_135.IK22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK22Column), Value, dt760_135.IK22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK22Column), dt760_135.IK22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK23() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK23Column), dt760_135.IK23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK23Column), Value, dt760_135.IK23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK23Column), dt760_135.IK23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK24Ass() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24AssColumn), dt760_135.IK24AssColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The IK24 group has Ass, Appr and Contr plus IK24, each written on its own.
                SetField(Me(dt760_135.IK24AssColumn), Value, dt760_135.IK24AssColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK24Ass(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24AssColumn), dt760_135.IK24AssColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK24Appr() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24ApprColumn), dt760_135.IK24ApprColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK24ApprColumn), Value, dt760_135.IK24ApprColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK24Appr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24ApprColumn), dt760_135.IK24ApprColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK24Contr() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24ContrColumn), dt760_135.IK24ContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK24ContrColumn), Value, dt760_135.IK24ContrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK24Contr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24ContrColumn), dt760_135.IK24ContrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK24() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24Column), dt760_135.IK24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK24Column), Value, dt760_135.IK24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24Column), dt760_135.IK24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK25() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK25Column), dt760_135.IK25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_135.IK25Column), Value, dt760_135.IK25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK25Column), dt760_135.IK25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IR25() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IR25Column), dt760_135.IR25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' IR25 is a separate column from IK25 and is read and written the same way.
                SetField(Me(dt760_135.IR25Column), Value, dt760_135.IR25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IR25(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IR25Column), dt760_135.IR25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CreRivAttiRec() As Long
            Get
                Return GetFieldlong(Me(dt760_135.CreRivAttiRecColumn), dt760_135.CreRivAttiRecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' CreRivAttiRec is another plain Long column with its own column object.
                SetField(Me(dt760_135.CreRivAttiRecColumn), Value, dt760_135.CreRivAttiRecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CreRivAttiRec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.CreRivAttiRecColumn), dt760_135.CreRivAttiRecColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK20Residuo() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20ResiduoColumn), dt760_135.IK20ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' IK20Residuo is stored, not computed. Setting IK20 or its companions does not
                ' update it here.
                SetField(Me(dt760_135.IK20ResiduoColumn), Value, dt760_135.IK20ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK20Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK20ResiduoColumn), dt760_135.IK20ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK24Residuo() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24ResiduoColumn), dt760_135.IK24ResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Likewise, IK24Residuo is written only through this setter.
                SetField(Me(dt760_135.IK24ResiduoColumn), Value, dt760_135.IK24ResiduoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK24Residuo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK24ResiduoColumn), dt760_135.IK24ResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IK19PatentBox() As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK19PatentBoxColumn), dt760_135.IK19PatentBoxColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' IK19PatentBox is its own column and is not tied to IK19 by this class.
                SetField(Me(dt760_135.IK19PatentBoxColumn), Value, dt760_135.IK19PatentBoxColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IK19PatentBox(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_135.IK19PatentBoxColumn), dt760_135.IK19PatentBoxColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dt760_135.Sys_NumArcColumn), dt760_135.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Fourth key column, up to 3 characters; a change is checked against the unique
                ' constraint like the other key columns.
                SetField(Me(dt760_135.Sys_NumArcColumn), Value, dt760_135.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' Read through GetFieldInt, the Integer counterpart of the other helpers.
                Return GetFieldInt(Me(dt760_135.Sys_IdentityColumn), dt760_135.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Overwrites the auto-increment value. Sys_Identity is not part of any unique
                ' constraint in this table, so nothing here stops two rows from ending up with the
                ' same number.
                SetField(Me(dt760_135.Sys_IdentityColumn), Value, dt760_135.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Non-nullable with no default, so a row's Sys_NumDic must be set through this
                ' property before the row is added.
                Return GetFieldInt(Me(dt760_135.Sys_NumDicColumn), dt760_135.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writes the Integer through SetField. Any Integer is accepted at this level, zero
                ' included.
                SetField(Me(dt760_135.Sys_NumDicColumn), Value, dt760_135.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
End Class
