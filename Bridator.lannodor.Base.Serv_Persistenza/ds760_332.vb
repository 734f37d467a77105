' Gives typed, named access to one table called "760_332" with 73 columns, through a DataSet
' subclass, a nested table class and a nested row class. A new dataset builds the table and its
' columns in the two InitClass methods. A deserialized one reads the "XmlSchema" entry, merges
' that schema into an empty typed table, and rebinds every cached column field with InitVars
' before loading the rows. Row properties always reach a column through the field the table caches
' for it, so those fields must be rebound whenever the column objects change. Ten Int16 setters
' check the value against a fixed list and show a message box instead of storing a value not on
' that list.
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed dataset holding the single table "760_332". It is serializable and is rebuilt through the
''' protected constructor below. DebuggerStepThrough makes the debugger step over bridator code.
''' </summary>
<System.Serializable(), _
   System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_332
    Inherits DataSetBase


#Region " Costruttore "
    ''' <summary>
    ''' Builds a fresh, empty dataset containing the table with bridator columns and unique key.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first, so the dataset is still empty when InitClass adds the
        ' typed table and sets the cached field that _760_332 returns.
        MyBase.New()
        ' Skipping this call would leave the dataset with no tables, and the _760_332 property
        ' would return Nothing.
        InitClass()
    End Sub
#End Region

#Region " Members "
    ''' <summary>
    ''' The only reference to the typed table that callers reach through _760_332. InitClass sets
    ''' it, InitVars sets it again after deserialization, and Clone needs the same step, because a
    ''' new table object would leave a stale reference here.
    ''' </summary>
    Dim dt760_332 As _760_332DataTable
#End Region

#Region " DeSerialization "
    ''' <summary>
    ''' The binary formatter calls this constructor through the ISerializable pattern, passing the
    ''' entries that the DataSet base wrote out. Overriding it here is what makes a deserialized
    ''' copy come back as this typed class and not as a plain DataSet.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The parameterless base constructor builds no tables, so each branch below has to supply
        ' the typed table itself.
        MyBase.New()

        ' SerializationInfo.GetValue throws a SerializationException when the entry is absent, so
        ' the Else branch runs only when the entry exists and holds Nothing.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        ' A schema string means the table is rebuilt from the stored definition. Nothing means it
        ' is built from code, as in the public constructor.
        If Not strSchema Is Nothing Then
            ' The schema is read into a throwaway DataSet first, so bridator table definition can be
            ' copied into the typed table by the Merge.
            Dim ds As New DataSet()
            ' ReadXmlSchema only creates tables, columns and constraints in the scratch DataSet.
            ' No rows are read here; they come in through GetSerializationData at the end.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The schema is looked up by the same literal name that InitVars and the table
            ' constructor use. If the schema has no such table, no typed table is added, and
            ' _760_332 later returns Nothing.
            If Not ds.Tables("760_332") Is Nothing Then
                ' The copy constructor takes only the table name, so the typed table added here
                ' has no columns yet. The Merge below supplies them by matching on the name
                ' "760_332".
                MyBase.Tables.Add(New _760_332DataTable(ds.Tables("760_332")))
            End If

            ' The name and the constraint flag come from the schema, so a deserialized dataset
            ' keeps whatever values were serialized and not the defaults InitClass would set.
            Me.DataSetName = ds.DataSetName
            ' With the flag copied from the schema, the unique and not-null checks on later edits
            ' behave as they did in the serialized instance.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name. MissingSchemaAction.Add adds every column the empty
            ' typed table lacks, and any other table in the schema is added as a plain DataTable.
            ' preserveChanges False makes incoming values win over existing ones, though there are
            ' none yet.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after Merge, because only then does the typed table own its
            ' columns. Called earlier, every Columns(name) lookup would return Nothing, and every
            ' row property would fail.
            Me.InitVars()
        Else
            ' Same path as the public constructor: fresh columns, the unique key, and the cached
            ' field all set in one step.
            Me.InitClass()
        End If

        ' DataSet.GetSerializationData reads the rows stored next to the schema into the tables
        ' that now exist. It must come last, because loading rows needs the tables and columns
        ' already in place.
        Me.GetSerializationData(info, context)
    End Sub
#End Region

#Region " InitVars "
    ''' <summary>
    ''' Friend, so it is called only from this assembly, by the deserialization constructor and by
    ''' Clone. It resets the table field, then has the table rebind its own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        ' CType throws InvalidCastException if a table named "760_332" exists but is a plain
        ' DataTable. It yields Nothing if no table has that name.
        dt760_332 = CType(MyBase.Tables("760_332"), _760_332DataTable)
        ' The guard keeps a dataset that has no "760_332" table from failing here. The property
        ' simply returns Nothing in that case.
        If Not dt760_332 Is Nothing Then dt760_332.InitVars()
    End Sub
#End Region

#Region " InitClass "
    ''' <summary>
    ''' Called only when the dataset is built from code. It names the dataset, turns on constraint
    ''' checking and adds the one typed table, whose own constructor creates all the columns and the
    ''' unique key.
    ''' </summary>
    Private Sub InitClass()
        ' The dataset name appears as the root element name when the dataset is written as XML.
        MyBase.DataSetName = "ds760_332"
        ' With checking on, a duplicate key or a null in a not-null column raises an exception at
        ' the moment of Rows.Add or of the edit. It is not left for a later validation step.
        MyBase.EnforceConstraints = True

        ' The parameterless table constructor runs the table's InitClass, so the table arrives
        ' with every column, its length limits and its primary key.
        dt760_332 = New _760_332DataTable()
        ' Adding the table to Tables is what lets InitVars and GetTabellaByType find it by name or
        ' by type later.
        MyBase.Tables.Add(dt760_332)
    End Sub
#End Region

#Region " Funzioni da non serializzare "
    ''' <summary>
    ''' Returning False tells property-based serialization, as used by designers, not to persist the
    ''' Tables collection. The class rebuilds its table itself in InitClass or from the schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False here skips the Relations collection in the same way. No relation is defined
    ''' in this dataset.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function
#End Region

#Region " Funzioni per la gestione delle tabelle "
    ''' <summary>
    ''' Walks the tables in collection order and returns the first one whose runtime type equals
    ''' objtype exactly. Passing GetType(_760_332DataTable) returns the single typed table. Passing
    ''' GetType(DataTableBase) returns Nothing, because no table's exact type is the base class.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        '---------------------------------------------------------
        'Torna l'oggetto DataTable in base al tipo tipicamente
        'è la prima tabella a poter gestire lo xml
        '---------------------------------------------------------
        Dim dt As DataTable
        ' After deserialization, the schema may have added plain DataTables next to the typed one.
        ' Their type is DataTable, so they never match a typed request.
        For Each dt In Tables
            ' Type equality here ignores inheritance: a subclass of objtype does not match.
            If Equals(dt.GetType, objtype) Then Return dt
        Next
        ' Nothing signals that no table of that exact type exists; callers must check for it.
        Return Nothing
    End Function
#End Region

#Region " Data Tables "

    ''' <summary>
    ''' Returns the cached field and does no lookup, so its result is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _760_332() As _760_332DataTable
        Get
            Return dt760_332
        End Get
    End Property

#End Region

#Region " Clone "
    ''' <summary>
    ''' MyBase.Clone builds a new instance with bridator own table objects. InitVars binds the copy's
    ''' cached table field to the copy's own table, so the _760_332 property of the clone works.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' DataSet.Clone copies the structure and constraints but no rows, so the clone starts
        ' empty even when this dataset holds data.
        Dim cln As ds760_332 = CType(MyBase.Clone, ds760_332)
        ' Without this call, the clone's _760_332 property would not point to the clone's own
        ' table.
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region " DataTable "
    ''' <summary>
    ''' Implementing IEnumerable lets callers write For Each directly over the table. Each item is a
    ''' DataRow that can be cast to _760_332Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_332DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Column Var "

        ''' <summary>
        ''' One DataColumn field per column, 73 in all. Each field is set when InitClass creates the
        ''' column and set again by InitVars when the column object is replaced. Every row property
        ''' and every FindByKey call goes through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn

        Private dcDatVar As DataColumn

        Private dcOraVar As DataColumn

        Private dcFlagEdit As DataColumn

        ''' <summary>
        ''' The first of the three columns tagged "PK" in InitClass, and the first value FindByKey
        ''' expects.
        ''' </summary>
        Private dcChiavePadreDic As DataColumn

        Private dcChiavePadreCustom As DataColumn

        Private dcChiaveCustom As DataColumn

        ''' <summary>
        ''' Calc_CS is one of ten Int16 columns whose row setter checks the value against a fixed
        ''' list before storing it.
        ''' </summary>
        Private dcCalc_CS As DataColumn

        ''' <summary>
        ''' Provenienza accepts only 0, 1 or 2 through its row setter. The column itself has no such
        ''' limit.
        ''' </summary>
        Private dcProvenienza As DataColumn

        ''' <summary>
        ''' A text column limited to 11 characters; see its definition in InitClass.
        ''' </summary>
        Private dcCS19_CodFis As DataColumn

        Private dcCS20_Anno As DataColumn

        Private dcCS20_Tipo As DataColumn

        Private dcCS20_ParIva As DataColumn

        Private dcCS20_ImpSpesa As DataColumn

        Private dcCS20_Spesa As DataColumn

        Private dcCS20_Detrazione As DataColumn

        Private dcCS20_Rata As DataColumn

        Private dcCS20_ImpRata As DataColumn

        Private dcCS20_NumOrdImm As DataColumn

        ''' <summary>
        ''' The CS23 group mixes one Int64 column, two checked Int16 columns and text columns with
        ''' individual length limits.
        ''' </summary>
        Private dcCS23_IdImmobile As DataColumn

        Private dcCS23_IdFabbricato As DataColumn

        Private dcCS23_Condominio As DataColumn

        Private dcCS23_CodCom As DataColumn

        Private dcCS23_FlagLoc As DataColumn

        Private dcCS23_CatTerUrb As DataColumn

        Private dcCS23_CatImmPor As DataColumn

        Private dcCS23_Sezione As DataColumn

        Private dcCS23_Foglio As DataColumn

        Private dcCS23_Part1 As DataColumn

        Private dcCS23_Part2 As DataColumn

        Private dcCS23_SubAlt As DataColumn

        Private dcCS25_Condominio As DataColumn

        Private dcCS25_Data As DataColumn

        Private dcCS25_Serie As DataColumn

        Private dcCS25_NumEstr As DataColumn

        Private dcCS25_SottNum As DataColumn

        Private dcCS25_CodComUffReg As DataColumn

        Private dcCS25_AccData As DataColumn

        Private dcCS25_AccNum As DataColumn

        Private dcCS25_AccCodPro As DataColumn

        ''' <summary>
        ''' The CS21 fields repeat the CS20 group name for name, with the same types and length
        ''' limits in InitClass.
        ''' </summary>
        Private dcCS21_Anno As DataColumn

        Private dcCS21_Tipo As DataColumn

        Private dcCS21_ParIva As DataColumn

        Private dcCS21_ImpSpesa As DataColumn

        Private dcCS21_Spesa As DataColumn

        Private dcCS21_Detrazione As DataColumn

        Private dcCS21_Rata As DataColumn

        Private dcCS21_ImpRata As DataColumn

        Private dcCS21_NumOrdImm As DataColumn

        ''' <summary>
        ''' The fields ending in _1 are separate columns that repeat the CS23 and CS25 groups with
        ''' the same types and lengths. They hold their own values and share nothing with the
        ''' columns without the suffix.
        ''' </summary>
        Private dcCS23_IdImmobile_1 As DataColumn

        Private dcCS23_IdFabbricato_1 As DataColumn

        Private dcCS23_Condominio_1 As DataColumn

        Private dcCS23_CodCom_1 As DataColumn

        Private dcCS23_FlagLoc_1 As DataColumn

        Private dcCS23_CatTerUrb_1 As DataColumn

        Private dcCS23_CatImmPor_1 As DataColumn

        Private dcCS23_Sezione_1 As DataColumn

        Private dcCS23_Foglio_1 As DataColumn

        Private dcCS23_Part1_1 As DataColumn

        Private dcCS23_Part2_1 As DataColumn

        Private dcCS23_SubAlt_1 As DataColumn

        Private dcCS25_Condominio_1 As DataColumn

        Private dcCS25_Data_1 As DataColumn

        Private dcCS25_Serie_1 As DataColumn

        Private dcCS25_NumEstr_1 As DataColumn

        Private dcCS25_SottNum_1 As DataColumn

        Private dcCS25_CodComUffReg_1 As DataColumn

        Private dcCS25_AccData_1 As DataColumn

        Private dcCS25_AccNum_1 As DataColumn

        Private dcCS25_AccCodPro_1 As DataColumn

        ''' <summary>
        ''' Sys_NumArc and Sys_Identity are the last two parts of the five-column unique key.
        ''' Sys_NumDic is not in the key but may not be null.
        ''' </summary>
        Private dcSys_NumArc As DataColumn

        ''' <summary>
        ''' Sys_Identity is filled automatically when a row is created, so it is the part of the key
        ''' that keeps otherwise equal rows distinct.
        ''' </summary>
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Sys_NumDic has no default, so a row whose value is never set cannot be added.
        ''' </summary>
        Private dcSys_NumDic As DataColumn


#End Region

#Region " Costruttore "
        ''' <summary>
        ''' Friend, so only this assembly can create the table. The dataset's InitClass is the
        ''' normal caller.
        ''' </summary>
        Friend Sub New()
            ' The name passed here must equal the "760_332" that the dataset uses in InitVars and
            ' in the deserialization constructor, or those lookups return Nothing.
            MyBase.New("760_332")
            ' The columns and the key exist before the base-class members below are set, so
            ' nothing set afterwards sees an empty table.
            Me.InitClass()

            ' These four assignments set base-class members to fixed literals. The second
            ' constructor repeats them with the same values, so a change here must be copied there
            ' as well.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            ' Set identically in both constructors.
            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used only while deserializing. It copies just the name, so the new table has no columns
        ''' and no key until the dataset's Merge adds the schema's columns. InitVars must run after
        ''' that.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The name comes from the schema table, which was found under "760_332", so the typed
            ' table keeps that name.
            MyBase.New(table.TableName)

            ' These settings match the parameterless constructor, so a deserialized table carries
            ' the same database, year and namespace values as a fresh one.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "lannodor"

        End Sub
#End Region

#Region " InitVars "
        ''' <summary>
        ''' Binds each column field by name. Columns(name) returns Nothing for a name that does not
        ''' exist, so a misspelt or absent column leaves bridator field Nothing and the matching row
        ''' property fails on first use. The names must match those in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is by exact column name, and the order of the lines does not matter. A
            ' column that the schema lacks just leaves its field Nothing.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalc_CS = MyBase.Columns("Calc_CS")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcCS19_CodFis = MyBase.Columns("CS19_CodFis")
            dcCS20_Anno = MyBase.Columns("CS20_Anno")
            dcCS20_Tipo = MyBase.Columns("CS20_Tipo")
            dcCS20_ParIva = MyBase.Columns("CS20_ParIva")
            dcCS20_ImpSpesa = MyBase.Columns("CS20_ImpSpesa")
            dcCS20_Spesa = MyBase.Columns("CS20_Spesa")
            dcCS20_Detrazione = MyBase.Columns("CS20_Detrazione")
            dcCS20_Rata = MyBase.Columns("CS20_Rata")
            dcCS20_ImpRata = MyBase.Columns("CS20_ImpRata")
            dcCS20_NumOrdImm = MyBase.Columns("CS20_NumOrdImm")
            dcCS23_IdImmobile = MyBase.Columns("CS23_IdImmobile")
            dcCS23_IdFabbricato = MyBase.Columns("CS23_IdFabbricato")
            dcCS23_Condominio = MyBase.Columns("CS23_Condominio")
            dcCS23_CodCom = MyBase.Columns("CS23_CodCom")
            dcCS23_FlagLoc = MyBase.Columns("CS23_FlagLoc")
            dcCS23_CatTerUrb = MyBase.Columns("CS23_CatTerUrb")
            dcCS23_CatImmPor = MyBase.Columns("CS23_CatImmPor")
            dcCS23_Sezione = MyBase.Columns("CS23_Sezione")
            dcCS23_Foglio = MyBase.Columns("CS23_Foglio")
            dcCS23_Part1 = MyBase.Columns("CS23_Part1")
            dcCS23_Part2 = MyBase.Columns("CS23_Part2")
            dcCS23_SubAlt = MyBase.Columns("CS23_SubAlt")
            dcCS25_Condominio = MyBase.Columns("CS25_Condominio")
            dcCS25_Data = MyBase.Columns("CS25_Data")
            dcCS25_Serie = MyBase.Columns("CS25_Serie")
            dcCS25_NumEstr = MyBase.Columns("CS25_NumEstr")
            dcCS25_SottNum = MyBase.Columns("CS25_SottNum")
            dcCS25_CodComUffReg = MyBase.Columns("CS25_CodComUffReg")
            dcCS25_AccData = MyBase.Columns("CS25_AccData")
            dcCS25_AccNum = MyBase.Columns("CS25_AccNum")
            dcCS25_AccCodPro = MyBase.Columns("CS25_AccCodPro")
            dcCS21_Anno = MyBase.Columns("CS21_Anno")
            dcCS21_Tipo = MyBase.Columns("CS21_Tipo")
            dcCS21_ParIva = MyBase.Columns("CS21_ParIva")
            dcCS21_ImpSpesa = MyBase.Columns("CS21_ImpSpesa")
            dcCS21_Spesa = MyBase.Columns("CS21_Spesa")
            dcCS21_Detrazione = MyBase.Columns("CS21_Detrazione")
            dcCS21_Rata = MyBase.Columns("CS21_Rata")
            dcCS21_ImpRata = MyBase.Columns("CS21_ImpRata")
            dcCS21_NumOrdImm = MyBase.Columns("CS21_NumOrdImm")
            ' The _1 columns are looked up under their own names. Swapping a name with its
            ' unsuffixed twin here would make one row property read the other column without any
            ' error.
            dcCS23_IdImmobile_1 = MyBase.Columns("CS23_IdImmobile_1")
            dcCS23_IdFabbricato_1 = MyBase.Columns("CS23_IdFabbricato_1")
            dcCS23_Condominio_1 = MyBase.Columns("CS23_Condominio_1")
            dcCS23_CodCom_1 = MyBase.Columns("CS23_CodCom_1")
            dcCS23_FlagLoc_1 = MyBase.Columns("CS23_FlagLoc_1")
            dcCS23_CatTerUrb_1 = MyBase.Columns("CS23_CatTerUrb_1")
            dcCS23_CatImmPor_1 = MyBase.Columns("CS23_CatImmPor_1")
            dcCS23_Sezione_1 = MyBase.Columns("CS23_Sezione_1")
            dcCS23_Foglio_1 = MyBase.Columns("CS23_Foglio_1")
            dcCS23_Part1_1 = MyBase.Columns("CS23_Part1_1")
            dcCS23_Part2_1 = MyBase.Columns("CS23_Part2_1")
            dcCS23_SubAlt_1 = MyBase.Columns("CS23_SubAlt_1")
            dcCS25_Condominio_1 = MyBase.Columns("CS25_Condominio_1")
            dcCS25_Data_1 = MyBase.Columns("CS25_Data_1")
            dcCS25_Serie_1 = MyBase.Columns("CS25_Serie_1")
            dcCS25_NumEstr_1 = MyBase.Columns("CS25_NumEstr_1")
            dcCS25_SottNum_1 = MyBase.Columns("CS25_SottNum_1")
            dcCS25_CodComUffReg_1 = MyBase.Columns("CS25_CodComUffReg_1")
            dcCS25_AccData_1 = MyBase.Columns("CS25_AccData_1")
            dcCS25_AccNum_1 = MyBase.Columns("CS25_AccNum_1")
            dcCS25_AccCodPro_1 = MyBase.Columns("CS25_AccCodPro_1")
            ' The three Sys_ columns are the only ones the framework code in InitClass constrains
            ' beyond length: two are part of the key, and two refuse nulls.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
#End Region

#Region " InitClass "
        ''' <summary>
        ''' The order of the Add calls fixes each column's ordinal. FLAG is 0, ChiavePadreDic is 4,
        ''' Sys_Identity is 71 and Sys_NumDic is 72. ItemArray and any index-based access follow
        ''' this order, so inserting a column shifts every later ordinal.
        ''' </summary>
        Private Sub InitClass()
            ' The arguments are the column name, the data type, no expression (so the column is
            ' stored and not computed), and MappingType.Element (so the value is written as a
            ' child element in XML output).
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength applies to string columns: storing "S" works, but storing "SI" throws an
            ' ArgumentException that names the column.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)

            ' DatVar and OraVar are plain text limited to 6 and 4 characters. The column checks
            ' only the length and not any date or time format.
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)

            ' OraVar accepts any string of up to 4 characters. A fifth character is rejected on
            ' assignment.
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)

            ' Same one-character limit as FLAG.
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)

            ' ChiavePadreDic is limited to 4 characters. As a primary-key column it also may not
            ' be null once the key is set at the end of this method.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" entry is metadata only. DataTable takes no action on extended properties,
            ' and the real uniqueness comes from the constraint added last.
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

            ' Int16 columns have no MaxLength. Their range is -32768 to 32767, and a value that
            ' cannot convert to Int16 is rejected when it is assigned.
            dcCalc_CS = New DataColumn("Calc_CS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCalc_CS)

            dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcProvenienza)

            ' CS19_CodFis holds at most 11 characters. The same limit applies to the two ParIva
            ' columns.
            dcCS19_CodFis = New DataColumn("CS19_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS19_CodFis.MaxLength = 11
            MyBase.Columns.Add(dcCS19_CodFis)

            dcCS20_Anno = New DataColumn("CS20_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS20_Anno.MaxLength = 4
            MyBase.Columns.Add(dcCS20_Anno)

            ' CS20_Tipo is stored as Int16. Its list of allowed values lives only in the row
            ' setter, so values written through the column directly are not checked.
            dcCS20_Tipo = New DataColumn("CS20_Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_Tipo)

            dcCS20_ParIva = New DataColumn("CS20_ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS20_ParIva.MaxLength = 11
            MyBase.Columns.Add(dcCS20_ParIva)

            ' The Int64 columns have no length limit. Each has a second row property that takes
            ' bolNegative and passes it to GetFieldlong.
            dcCS20_ImpSpesa = New DataColumn("CS20_ImpSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_ImpSpesa)

            dcCS20_Spesa = New DataColumn("CS20_Spesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_Spesa)

            dcCS20_Detrazione = New DataColumn("CS20_Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_Detrazione)

            ' CS20_Rata and CS20_NumOrdImm are Int16 without a value list, unlike CS20_Tipo.
            dcCS20_Rata = New DataColumn("CS20_Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_Rata)

            dcCS20_ImpRata = New DataColumn("CS20_ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_ImpRata)

            ' The last CS20 column. The CS21 block further down repeats this block with the same
            ' types.
            dcCS20_NumOrdImm = New DataColumn("CS20_NumOrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS20_NumOrdImm)

            ' The identifier is numeric (Int64), while the neighbouring CS23_IdFabbricato is text
            ' of up to 47 characters.
            dcCS23_IdImmobile = New DataColumn("CS23_IdImmobile", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS23_IdImmobile)

            ' 47 is the longest limit in the table. A value of 48 characters throws on assignment.
            dcCS23_IdFabbricato = New DataColumn("CS23_IdFabbricato", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_IdFabbricato.MaxLength = 47
            MyBase.Columns.Add(dcCS23_IdFabbricato)

            dcCS23_Condominio = New DataColumn("CS23_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcCS23_Condominio)

            dcCS23_CodCom = New DataColumn("CS23_CodCom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_CodCom.MaxLength = 4
            MyBase.Columns.Add(dcCS23_CodCom)

            dcCS23_FlagLoc = New DataColumn("CS23_FlagLoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_FlagLoc.MaxLength = 1
            MyBase.Columns.Add(dcCS23_FlagLoc)

            ' The two CS23 category columns accept 0 to 2 through their row setters.
            dcCS23_CatTerUrb = New DataColumn("CS23_CatTerUrb", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS23_CatTerUrb)

            dcCS23_CatImmPor = New DataColumn("CS23_CatImmPor", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS23_CatImmPor)

            dcCS23_Sezione = New DataColumn("CS23_Sezione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Sezione.MaxLength = 3
            MyBase.Columns.Add(dcCS23_Sezione)

            dcCS23_Foglio = New DataColumn("CS23_Foglio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Foglio.MaxLength = 5
            MyBase.Columns.Add(dcCS23_Foglio)

            dcCS23_Part1 = New DataColumn("CS23_Part1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Part1.MaxLength = 5
            MyBase.Columns.Add(dcCS23_Part1)

            dcCS23_Part2 = New DataColumn("CS23_Part2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Part2.MaxLength = 4
            MyBase.Columns.Add(dcCS23_Part2)

            dcCS23_SubAlt = New DataColumn("CS23_SubAlt", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_SubAlt.MaxLength = 4
            MyBase.Columns.Add(dcCS23_SubAlt)

            dcCS25_Condominio = New DataColumn("CS25_Condominio", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_Condominio.MaxLength = 1
            MyBase.Columns.Add(dcCS25_Condominio)

            ' The CS25 date columns are 8-character strings, not DateTime, so sorting and
            ' comparing them is textual.
            dcCS25_Data = New DataColumn("CS25_Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_Data.MaxLength = 8
            MyBase.Columns.Add(dcCS25_Data)

            ' The only Int16 column in the CS25 group. Its row setter accepts 0 to 5.
            dcCS25_Serie = New DataColumn("CS25_Serie", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS25_Serie)

            dcCS25_NumEstr = New DataColumn("CS25_NumEstr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_NumEstr.MaxLength = 6
            MyBase.Columns.Add(dcCS25_NumEstr)

            dcCS25_SottNum = New DataColumn("CS25_SottNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_SottNum.MaxLength = 3
            MyBase.Columns.Add(dcCS25_SottNum)

            dcCS25_CodComUffReg = New DataColumn("CS25_CodComUffReg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_CodComUffReg.MaxLength = 3
            MyBase.Columns.Add(dcCS25_CodComUffReg)

            dcCS25_AccData = New DataColumn("CS25_AccData", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccData.MaxLength = 8
            MyBase.Columns.Add(dcCS25_AccData)

            dcCS25_AccNum = New DataColumn("CS25_AccNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccNum.MaxLength = 9
            MyBase.Columns.Add(dcCS25_AccNum)

            dcCS25_AccCodPro = New DataColumn("CS25_AccCodPro", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccCodPro.MaxLength = 2
            MyBase.Columns.Add(dcCS25_AccCodPro)

            ' The CS21 block starts here and matches CS20: Anno 4 characters, ParIva 11, and the
            ' same Int16 and Int64 columns in the same order.
            dcCS21_Anno = New DataColumn("CS21_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS21_Anno.MaxLength = 4
            MyBase.Columns.Add(dcCS21_Anno)

            dcCS21_Tipo = New DataColumn("CS21_Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_Tipo)

            dcCS21_ParIva = New DataColumn("CS21_ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS21_ParIva.MaxLength = 11
            MyBase.Columns.Add(dcCS21_ParIva)

            dcCS21_ImpSpesa = New DataColumn("CS21_ImpSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_ImpSpesa)

            dcCS21_Spesa = New DataColumn("CS21_Spesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_Spesa)

            dcCS21_Detrazione = New DataColumn("CS21_Detrazione", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_Detrazione)

            dcCS21_Rata = New DataColumn("CS21_Rata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_Rata)

            dcCS21_ImpRata = New DataColumn("CS21_ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_ImpRata)

            dcCS21_NumOrdImm = New DataColumn("CS21_NumOrdImm", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS21_NumOrdImm)

            ' The _1 blocks start here and repeat the CS23 and CS25 definitions, with identical
            ' types and lengths, after the CS21 columns.
            dcCS23_IdImmobile_1 = New DataColumn("CS23_IdImmobile_1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS23_IdImmobile_1)

            dcCS23_IdFabbricato_1 = New DataColumn("CS23_IdFabbricato_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_IdFabbricato_1.MaxLength = 47
            MyBase.Columns.Add(dcCS23_IdFabbricato_1)

            dcCS23_Condominio_1 = New DataColumn("CS23_Condominio_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Condominio_1.MaxLength = 1
            MyBase.Columns.Add(dcCS23_Condominio_1)

            dcCS23_CodCom_1 = New DataColumn("CS23_CodCom_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_CodCom_1.MaxLength = 4
            MyBase.Columns.Add(dcCS23_CodCom_1)

            dcCS23_FlagLoc_1 = New DataColumn("CS23_FlagLoc_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_FlagLoc_1.MaxLength = 1
            MyBase.Columns.Add(dcCS23_FlagLoc_1)

            dcCS23_CatTerUrb_1 = New DataColumn("CS23_CatTerUrb_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS23_CatTerUrb_1)

            dcCS23_CatImmPor_1 = New DataColumn("CS23_CatImmPor_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS23_CatImmPor_1)

            dcCS23_Sezione_1 = New DataColumn("CS23_Sezione_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Sezione_1.MaxLength = 3
            MyBase.Columns.Add(dcCS23_Sezione_1)

            dcCS23_Foglio_1 = New DataColumn("CS23_Foglio_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Foglio_1.MaxLength = 5
            MyBase.Columns.Add(dcCS23_Foglio_1)

            dcCS23_Part1_1 = New DataColumn("CS23_Part1_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Part1_1.MaxLength = 5
            MyBase.Columns.Add(dcCS23_Part1_1)

            dcCS23_Part2_1 = New DataColumn("CS23_Part2_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_Part2_1.MaxLength = 4
            MyBase.Columns.Add(dcCS23_Part2_1)

            dcCS23_SubAlt_1 = New DataColumn("CS23_SubAlt_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS23_SubAlt_1.MaxLength = 4
            MyBase.Columns.Add(dcCS23_SubAlt_1)

            dcCS25_Condominio_1 = New DataColumn("CS25_Condominio_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_Condominio_1.MaxLength = 1
            MyBase.Columns.Add(dcCS25_Condominio_1)

            dcCS25_Data_1 = New DataColumn("CS25_Data_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_Data_1.MaxLength = 8
            MyBase.Columns.Add(dcCS25_Data_1)

            dcCS25_Serie_1 = New DataColumn("CS25_Serie_1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)

            MyBase.Columns.Add(dcCS25_Serie_1)

            dcCS25_NumEstr_1 = New DataColumn("CS25_NumEstr_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_NumEstr_1.MaxLength = 6
            MyBase.Columns.Add(dcCS25_NumEstr_1)

            dcCS25_SottNum_1 = New DataColumn("CS25_SottNum_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_SottNum_1.MaxLength = 3
            MyBase.Columns.Add(dcCS25_SottNum_1)

            dcCS25_CodComUffReg_1 = New DataColumn("CS25_CodComUffReg_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_CodComUffReg_1.MaxLength = 3
            MyBase.Columns.Add(dcCS25_CodComUffReg_1)

            dcCS25_AccData_1 = New DataColumn("CS25_AccData_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccData_1.MaxLength = 8
            MyBase.Columns.Add(dcCS25_AccData_1)

            dcCS25_AccNum_1 = New DataColumn("CS25_AccNum_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccNum_1.MaxLength = 9
            MyBase.Columns.Add(dcCS25_AccNum_1)

            dcCS25_AccCodPro_1 = New DataColumn("CS25_AccCodPro_1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCS25_AccCodPro_1.MaxLength = 2
            MyBase.Columns.Add(dcCS25_AccCodPro_1)

            ' Sys_NumArc is text of up to 3 characters and the fourth part of the key. Because it
            ' is in the primary key it may not be null.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)

            ' AllowDBNull False, together with AutoIncrement, means every row receives a value at
            ' creation, so this column is never null in practice.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' DataTable assigns the next value when NewRow is called, not when the row is added.
            ' With seed 1 and step 1, three calls to New_760_332Row give 1, 2 and 3, even if only
            ' the third row is ever added.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)

            ' Sys_NumDic is Int32 and outside the key.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' With no default and no auto-increment, Rows.Add fails with a NoNullAllowedException
            ' if Sys_NumDic was never set.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's PrimaryKey, in this order.
            ' That marks all five as not null and is what Rows.Find in FindByKey relies on.
            ' Because Sys_Identity differs per row, two rows may share the other four values ("A",
            ' "B", "C", "X") as long as their identities differ, such as 1 and 2.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_332", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub
#End Region

#Region " Column Property "

        ''' <summary>
        ''' Each Column property returns the cached field unchanged. Row properties use these
        ''' properties and not the private fields directly, so they see the value InitVars last
        ''' wrote.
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
        ''' The three key-column properties appear in the same order as the unique constraint and
        ''' the FindByKey parameters.
        ''' </summary>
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

        Public ReadOnly Property Calc_CSColumn() As DataColumn
            Get
                Return dcCalc_CS
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property CS19_CodFisColumn() As DataColumn
            Get
                Return dcCS19_CodFis
            End Get
        End Property

        Public ReadOnly Property CS20_AnnoColumn() As DataColumn
            Get
                Return dcCS20_Anno
            End Get
        End Property

        Public ReadOnly Property CS20_TipoColumn() As DataColumn
            Get
                Return dcCS20_Tipo
            End Get
        End Property

        Public ReadOnly Property CS20_ParIvaColumn() As DataColumn
            Get
                Return dcCS20_ParIva
            End Get
        End Property

        Public ReadOnly Property CS20_ImpSpesaColumn() As DataColumn
            Get
                Return dcCS20_ImpSpesa
            End Get
        End Property

        Public ReadOnly Property CS20_SpesaColumn() As DataColumn
            Get
                Return dcCS20_Spesa
            End Get
        End Property

        Public ReadOnly Property CS20_DetrazioneColumn() As DataColumn
            Get
                Return dcCS20_Detrazione
            End Get
        End Property

        Public ReadOnly Property CS20_RataColumn() As DataColumn
            Get
                Return dcCS20_Rata
            End Get
        End Property

        Public ReadOnly Property CS20_ImpRataColumn() As DataColumn
            Get
                Return dcCS20_ImpRata
            End Get
        End Property

        Public ReadOnly Property CS20_NumOrdImmColumn() As DataColumn
            Get
                Return dcCS20_NumOrdImm
            End Get
        End Property

        Public ReadOnly Property CS23_IdImmobileColumn() As DataColumn
            Get
                Return dcCS23_IdImmobile
            End Get
        End Property

        Public ReadOnly Property CS23_IdFabbricatoColumn() As DataColumn
            Get
                Return dcCS23_IdFabbricato
            End Get
        End Property

        Public ReadOnly Property CS23_CondominioColumn() As DataColumn
            Get
                Return dcCS23_Condominio
            End Get
        End Property

        Public ReadOnly Property CS23_CodComColumn() As DataColumn
            Get
                Return dcCS23_CodCom
            End Get
        End Property

        Public ReadOnly Property CS23_FlagLocColumn() As DataColumn
            Get
                Return dcCS23_FlagLoc
            End Get
        End Property

        Public ReadOnly Property CS23_CatTerUrbColumn() As DataColumn
            Get
                Return dcCS23_CatTerUrb
            End Get
        End Property

        Public ReadOnly Property CS23_CatImmPorColumn() As DataColumn
            Get
                Return dcCS23_CatImmPor
            End Get
        End Property

        Public ReadOnly Property CS23_SezioneColumn() As DataColumn
            Get
                Return dcCS23_Sezione
            End Get
        End Property

        Public ReadOnly Property CS23_FoglioColumn() As DataColumn
            Get
                Return dcCS23_Foglio
            End Get
        End Property

        Public ReadOnly Property CS23_Part1Column() As DataColumn
            Get
                Return dcCS23_Part1
            End Get
        End Property

        Public ReadOnly Property CS23_Part2Column() As DataColumn
            Get
                Return dcCS23_Part2
            End Get
        End Property

        Public ReadOnly Property CS23_SubAltColumn() As DataColumn
            Get
                Return dcCS23_SubAlt
            End Get
        End Property

        Public ReadOnly Property CS25_CondominioColumn() As DataColumn
            Get
                Return dcCS25_Condominio
            End Get
        End Property

        Public ReadOnly Property CS25_DataColumn() As DataColumn
            Get
                Return dcCS25_Data
            End Get
        End Property

        Public ReadOnly Property CS25_SerieColumn() As DataColumn
            Get
                Return dcCS25_Serie
            End Get
        End Property

        Public ReadOnly Property CS25_NumEstrColumn() As DataColumn
            Get
                Return dcCS25_NumEstr
            End Get
        End Property

        Public ReadOnly Property CS25_SottNumColumn() As DataColumn
            Get
                Return dcCS25_SottNum
            End Get
        End Property

        Public ReadOnly Property CS25_CodComUffRegColumn() As DataColumn
            Get
                Return dcCS25_CodComUffReg
            End Get
        End Property

        Public ReadOnly Property CS25_AccDataColumn() As DataColumn
            Get
                Return dcCS25_AccData
            End Get
        End Property

        Public ReadOnly Property CS25_AccNumColumn() As DataColumn
            Get
                Return dcCS25_AccNum
            End Get
        End Property

        Public ReadOnly Property CS25_AccCodProColumn() As DataColumn
            Get
                Return dcCS25_AccCodPro
            End Get
        End Property

        Public ReadOnly Property CS21_AnnoColumn() As DataColumn
            Get
                Return dcCS21_Anno
            End Get
        End Property

        Public ReadOnly Property CS21_TipoColumn() As DataColumn
            Get
                Return dcCS21_Tipo
            End Get
        End Property

        Public ReadOnly Property CS21_ParIvaColumn() As DataColumn
            Get
                Return dcCS21_ParIva
            End Get
        End Property

        Public ReadOnly Property CS21_ImpSpesaColumn() As DataColumn
            Get
                Return dcCS21_ImpSpesa
            End Get
        End Property

        Public ReadOnly Property CS21_SpesaColumn() As DataColumn
            Get
                Return dcCS21_Spesa
            End Get
        End Property

        Public ReadOnly Property CS21_DetrazioneColumn() As DataColumn
            Get
                Return dcCS21_Detrazione
            End Get
        End Property

        Public ReadOnly Property CS21_RataColumn() As DataColumn
            Get
                Return dcCS21_Rata
            End Get
        End Property

        Public ReadOnly Property CS21_ImpRataColumn() As DataColumn
            Get
                Return dcCS21_ImpRata
            End Get
        End Property

        Public ReadOnly Property CS21_NumOrdImmColumn() As DataColumn
            Get
                Return dcCS21_NumOrdImm
            End Get
        End Property

        Public ReadOnly Property CS23_IdImmobile_1Column() As DataColumn
            Get
                Return dcCS23_IdImmobile_1
            End Get
        End Property

        Public ReadOnly Property CS23_IdFabbricato_1Column() As DataColumn
            Get
                Return dcCS23_IdFabbricato_1
            End Get
        End Property

        Public ReadOnly Property CS23_Condominio_1Column() As DataColumn
            Get
                Return dcCS23_Condominio_1
            End Get
        End Property

        Public ReadOnly Property CS23_CodCom_1Column() As DataColumn
            Get
                Return dcCS23_CodCom_1
            End Get
        End Property

        Public ReadOnly Property CS23_FlagLoc_1Column() As DataColumn
            Get
                Return dcCS23_FlagLoc_1
            End Get
        End Property

        Public ReadOnly Property CS23_CatTerUrb_1Column() As DataColumn
            Get
                Return dcCS23_CatTerUrb_1
            End Get
        End Property

        Public ReadOnly Property CS23_CatImmPor_1Column() As DataColumn
            Get
                Return dcCS23_CatImmPor_1
            End Get
        End Property

        Public ReadOnly Property CS23_Sezione_1Column() As DataColumn
            Get
                Return dcCS23_Sezione_1
            End Get
        End Property

        Public ReadOnly Property CS23_Foglio_1Column() As DataColumn
            Get
                Return dcCS23_Foglio_1
            End Get
        End Property

        Public ReadOnly Property CS23_Part1_1Column() As DataColumn
            Get
                Return dcCS23_Part1_1
            End Get
        End Property

        Public ReadOnly Property CS23_Part2_1Column() As DataColumn
            Get
                Return dcCS23_Part2_1
            End Get
        End Property

        Public ReadOnly Property CS23_SubAlt_1Column() As DataColumn
            Get
                Return dcCS23_SubAlt_1
            End Get
        End Property

        Public ReadOnly Property CS25_Condominio_1Column() As DataColumn
            Get
                Return dcCS25_Condominio_1
            End Get
        End Property

        Public ReadOnly Property CS25_Data_1Column() As DataColumn
            Get
                Return dcCS25_Data_1
            End Get
        End Property

        Public ReadOnly Property CS25_Serie_1Column() As DataColumn
            Get
                Return dcCS25_Serie_1
            End Get
        End Property

        Public ReadOnly Property CS25_NumEstr_1Column() As DataColumn
            Get
                Return dcCS25_NumEstr_1
            End Get
        End Property

        Public ReadOnly Property CS25_SottNum_1Column() As DataColumn
            Get
                Return dcCS25_SottNum_1
            End Get
        End Property

        Public ReadOnly Property CS25_CodComUffReg_1Column() As DataColumn
            Get
                Return dcCS25_CodComUffReg_1
            End Get
        End Property

        Public ReadOnly Property CS25_AccData_1Column() As DataColumn
            Get
                Return dcCS25_AccData_1
            End Get
        End Property

        Public ReadOnly Property CS25_AccNum_1Column() As DataColumn
            Get
                Return dcCS25_AccNum_1
            End Get
        End Property

        Public ReadOnly Property CS25_AccCodPro_1Column() As DataColumn
            Get
                Return dcCS25_AccCodPro_1
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArcColumn, Sys_IdentityColumn and Sys_NumDicColumn expose the key and identity
        ''' columns for callers that filter or sort by them.
        ''' </summary>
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


#End Region

#Region " Count Property "
        ''' <summary>
        ''' Counts all rows in the collection, including rows marked Deleted that have not been
        ''' accepted yet.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index from 0 to Count minus 1. An index outside that range makes DataRowCollection throw
        ''' IndexOutOfRangeException. The cast always holds, because rows of this table are built by
        ''' NewRowFromBuilder.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_332Row
            Get
                Return CType(Rows(index), _760_332Row)
            End Get
        End Property
#End Region

#Region " Clone "
        ''' <summary>
        ''' The cloned table has bridator own column objects. InitVars re-reads them by name into the
        ''' clone's fields, and the row accessors of the clone depend on those fields.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' DataTable.Clone copies the columns and constraints but no rows, and it creates new
            ' column objects. The fields copied over would still point at this table's columns
            ' until InitVars runs.
            Dim cln As _760_332DataTable = CType(MyBase.Clone, _760_332DataTable)
            ' Without this call, every row property of the clone would read and write through the
            ' original table's column objects.
            cln.InitVars()
            Return cln
        End Function
#End Region

#Region " New Row "
        ''' <summary>
        ''' The returned row is detached: it belongs to no collection until Add_760_332Row, but it
        ''' already holds bridator Sys_Identity number. Set the key strings and Sys_NumDic before adding
        ''' it.
        ''' </summary>
        Public Function New_760_332Row() As _760_332Row
            ' DataTable.NewRow creates the row through NewRowFromBuilder below, so the cast to
            ' _760_332Row always succeeds.
            Return CType(NewRow, _760_332Row)
        End Function
#End Region

#Region " Remove Row "
        Public Sub Remove_760_332Row(ByVal row As _760_332Row)
            ' DataRowCollection.Remove deletes the row and accepts the change at once, so no
            ' Deleted row remains for GetChanges to report. A row that is not in this table causes
            ' an exception.
            Rows.Remove(row)
        End Sub
#End Region

#Region " Add Row "
        Public Sub Add_760_332Row(ByVal row As _760_332Row)
            ' The uniqueness and not-null checks run here. A duplicate of all five key values
            ' throws ConstraintException, a null Sys_NumDic throws NoNullAllowedException, and a
            ' row that belongs to another table throws ArgumentException.
            Rows.Add(row)
        End Sub
#End Region

#Region " GetEnumerator "
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Hands out the row collection's enumerator, so iteration order equals the order of
            ' rows in Rows.
            Return Rows.GetEnumerator
        End Function
#End Region

#Region " NewRowFromBuilder - GetRowType "
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' DataTable calls this for every new row, whether from NewRow, from loading or from
            ' merging, so every row in this table is a _760_332Row.
            Return New _760_332Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' DataTable uses this type when it builds row arrays, so arrays it creates internally
            ' can hold _760_332Row items.
            Return GetType(_760_332Row)
        End Function
#End Region

#Region " Find Helper "

        ''' <summary>
        ''' The arguments must be in key order: ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
        ''' Sys_NumArc, Sys_Identity. The method returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As Integer) As _760_332Row
            ' Rows.Find needs a PrimaryKey, and throws MissingPrimaryKeyException without one.
            ' String parts follow the table's CaseSensitive setting, which is False by default, so
            ' "abc" finds a row stored as "ABC".
            Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_332Row)
        End Function


#End Region

    End Class
#End Region

#Region " DataRow "
    ''' <summary>
    ''' Every property of this row class reads and writes through the table's column fields. No
    ''' value is cached in the row itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_332Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning table, typed, so each property can reach that table's Column properties
        ''' without a cast on every access.
        ''' </summary>
        Private dt760_332 As _760_332DataTable

        ''' <summary>
        ''' DataTable creates rows through this constructor only. The builder links the row to its
        ''' table before the Table property is read below.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row caches bridator table once, at creation. Rows only come from NewRowFromBuilder of
            ' _760_332DataTable, so this cast holds.
            dt760_332 = CType(Table, _760_332DataTable)
        End Sub


        ''' <summary>
        ''' Each string property passes the current cell value and the column name to
        ''' GetFieldString. The setter passes the same cell together with the new value to SetField,
        ''' and the name lets those helpers refer to the column in their own handling.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' Each accessor reaches bridator column through the field bound in InitClass or
                ' InitVars. If that field is Nothing, the accessor fails.
                Return GetFieldString(Me(dt760_332.FLAGColumn), dt760_332.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                ' Me(column) is a property, so if SetField declares its first parameter ByRef, VB
                ' copies the result back into the cell after the call. That write-back is what
                ' makes the assignment reach the row.
                SetField(Me(dt760_332.FLAGColumn), Value, dt760_332.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As System.String
            Get
                Return GetFieldString(Me(dt760_332.DatVarColumn), dt760_332.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.DatVarColumn), Value, dt760_332.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As System.String
            Get
                Return GetFieldString(Me(dt760_332.OraVarColumn), dt760_332.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.OraVarColumn), Value, dt760_332.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As System.String
            Get
                Return GetFieldString(Me(dt760_332.FlagEditColumn), dt760_332.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.FlagEditColumn), Value, dt760_332.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is part of the key. On a row already in the table, a value that
        ''' duplicates another row's full key throws ConstraintException during this assignment, and
        ''' null is refused because key columns are not nullable.
        ''' </summary>
        Public Property ChiavePadreDic() As System.String
            Get
                Return GetFieldString(Me(dt760_332.ChiavePadreDicColumn), dt760_332.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.ChiavePadreDicColumn), Value, dt760_332.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_332.ChiavePadreCustomColumn), dt760_332.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.ChiavePadreCustomColumn), Value, dt760_332.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As System.String
            Get
                Return GetFieldString(Me(dt760_332.ChiaveCustomColumn), dt760_332.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.ChiaveCustomColumn), Value, dt760_332.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calc_CS reads through GetFieldShort and writes only after the value check below.
        ''' </summary>
        Public Property Calc_CS() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.Calc_CSColumn), dt760_332.Calc_CSColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' String.Contains tests for a substring, so the bar-separated text acts as the
                ' allowed list. For 0 and 1 the digit is found and the value is stored. For 2 the
                ' text "2" is not found, and for -1 the text "-1" is not found, so both are
                ' rejected.
                If "0|1".Contains(Value.ToString()) = False Then
                    ' A rejected value shows a modal message box and leaves the cell as it was. No
                    ' exception is raised, so the caller cannot tell from the assignment alone
                    ' that nothing was stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_CS della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.Calc_CSColumn), Value, dt760_332.Calc_CSColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Provenienza follows the same check as Calc_CS, with a longer list.
        ''' </summary>
        Public Property Provenienza() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.ProvenienzaColumn), dt760_332.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' 0, 1 and 2 are stored. For 3, the text "3" does not occur in "0|1|2", so the
                ' message box appears instead.
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.ProvenienzaColumn), Value, dt760_332.ProvenienzaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The 11-character limit of CS19_CodFis applies here: SetField passes the string on, and
        ''' the column rejects a longer one.
        ''' </summary>
        Public Property CS19_CodFis() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS19_CodFisColumn), dt760_332.CS19_CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS19_CodFisColumn), Value, dt760_332.CS19_CodFisColumn.ColumnName)
            End Set
        End Property

        Public Property CS20_Anno() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS20_AnnoColumn), dt760_332.CS20_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS20_AnnoColumn), Value, dt760_332.CS20_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CS20_Tipo reads like the other Int16 properties. Only its setter restricts values.
        ''' </summary>
        Public Property CS20_Tipo() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS20_TipoColumn), dt760_332.CS20_TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Every value from 0 to 13 appears in the text. For 14, the text "14" does not
                ' occur, so it is rejected. The two-digit entries 10 to 13 match only themselves,
                ' so the substring test matches the list exactly.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS20_Tipo della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS20_TipoColumn), Value, dt760_332.CS20_TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CS20_ParIva() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS20_ParIvaColumn), dt760_332.CS20_ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS20_ParIvaColumn), Value, dt760_332.CS20_ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain property always passes False as the third argument of GetFieldlong. The
        ''' overload that takes bolNegative passes the caller's choice.
        ''' </summary>
        Public Property CS20_ImpSpesa() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_ImpSpesaColumn), dt760_332.CS20_ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS20_ImpSpesaColumn), Value, dt760_332.CS20_ImpSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS20_ImpSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                ' The indexed overload is read-only. Values are written only through the
                ' parameterless property above.
                Return GetFieldlong(Me(dt760_332.CS20_ImpSpesaColumn), dt760_332.CS20_ImpSpesaColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' The same pair of Int64 accessors as CS20_ImpSpesa, one fixed to False and one taking the
        ''' flag.
        ''' </summary>
        Public Property CS20_Spesa() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_SpesaColumn), dt760_332.CS20_SpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS20_SpesaColumn), Value, dt760_332.CS20_SpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS20_Spesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_SpesaColumn), dt760_332.CS20_SpesaColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property CS20_Detrazione() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_DetrazioneColumn), dt760_332.CS20_DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS20_DetrazioneColumn), Value, dt760_332.CS20_DetrazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS20_Detrazione(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_DetrazioneColumn), dt760_332.CS20_DetrazioneColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Unlike CS20_Tipo, CS20_Rata stores any Int16 value unchecked.
        ''' </summary>
        Public Property CS20_Rata() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS20_RataColumn), dt760_332.CS20_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_332.CS20_RataColumn), Value, dt760_332.CS20_RataColumn.ColumnName)
            End Set
        End Property

        Public Property CS20_ImpRata() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_ImpRataColumn), dt760_332.CS20_ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS20_ImpRataColumn), Value, dt760_332.CS20_ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS20_ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS20_ImpRataColumn), dt760_332.CS20_ImpRataColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Unchecked Int16 as well, and within range it is stored as given.
        ''' </summary>
        Public Property CS20_NumOrdImm() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS20_NumOrdImmColumn), dt760_332.CS20_NumOrdImmColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_332.CS20_NumOrdImmColumn), Value, dt760_332.CS20_NumOrdImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The numeric identifier uses the same Int64 helper and has the same bolNegative overload
        ''' as the amounts.
        ''' </summary>
        Public Property CS23_IdImmobile() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS23_IdImmobileColumn), dt760_332.CS23_IdImmobileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS23_IdImmobileColumn), Value, dt760_332.CS23_IdImmobileColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS23_IdImmobile(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS23_IdImmobileColumn), dt760_332.CS23_IdImmobileColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' SetField hands the string to a column limited to 47 characters, so a longer one fails on
        ''' assignment.
        ''' </summary>
        Public Property CS23_IdFabbricato() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_IdFabbricatoColumn), dt760_332.CS23_IdFabbricatoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_IdFabbricatoColumn), Value, dt760_332.CS23_IdFabbricatoColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Condominio() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_CondominioColumn), dt760_332.CS23_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_CondominioColumn), Value, dt760_332.CS23_CondominioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CS23_CodCom is limited to 4 characters. CS23_Sezione, CS23_Foglio, CS23_Part1,
        ''' CS23_Part2 and CS23_SubAlt each have their own limits of 3 to 5.
        ''' </summary>
        Public Property CS23_CodCom() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_CodComColumn), dt760_332.CS23_CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_CodComColumn), Value, dt760_332.CS23_CodComColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_FlagLoc() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_FlagLocColumn), dt760_332.CS23_FlagLocColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_FlagLocColumn), Value, dt760_332.CS23_FlagLocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same three-value list as Provenienza.
        ''' </summary>
        Public Property CS23_CatTerUrb() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS23_CatTerUrbColumn), dt760_332.CS23_CatTerUrbColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' 0, 1 and 2 are accepted. 3 and every negative value show the message box and
                ' leave the cell unchanged.
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS23_CatTerUrb della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS23_CatTerUrbColumn), Value, dt760_332.CS23_CatTerUrbColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CS23_CatImmPor() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS23_CatImmPorColumn), dt760_332.CS23_CatImmPorColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Same list and behaviour as CS23_CatTerUrb, but for its own column.
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS23_CatImmPor della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS23_CatImmPorColumn), Value, dt760_332.CS23_CatImmPorColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Text limited to 3 characters in InitClass. An empty string is within the limit.
        ''' </summary>
        Public Property CS23_Sezione() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_SezioneColumn), dt760_332.CS23_SezioneColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_SezioneColumn), Value, dt760_332.CS23_SezioneColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Foglio() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_FoglioColumn), dt760_332.CS23_FoglioColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_FoglioColumn), Value, dt760_332.CS23_FoglioColumn.ColumnName)
            End Set
        End Property

        Public Property CS23_Part1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Part1Column), dt760_332.CS23_Part1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Part1Column), Value, dt760_332.CS23_Part1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_Part2() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Part2Column), dt760_332.CS23_Part2Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Part2Column), Value, dt760_332.CS23_Part2Column.ColumnName)
            End Set
        End Property

        Public Property CS23_SubAlt() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_SubAltColumn), dt760_332.CS23_SubAltColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_SubAltColumn), Value, dt760_332.CS23_SubAltColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_Condominio() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_CondominioColumn), dt760_332.CS25_CondominioColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_CondominioColumn), Value, dt760_332.CS25_CondominioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as an 8-character string, so the value is kept as typed, with no date parsing.
        ''' </summary>
        Public Property CS25_Data() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_DataColumn), dt760_332.CS25_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_DataColumn), Value, dt760_332.CS25_DataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CS25_Serie uses the widest list among the CS25 columns.
        ''' </summary>
        Public Property CS25_Serie() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS25_SerieColumn), dt760_332.CS25_SerieColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' 0 to 5 are accepted. For 6, the text "6" is not in "0|1|2|3|4|5", so the message
                ' box shows and nothing is stored.
                If "0|1|2|3|4|5".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS25_Serie della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS25_SerieColumn), Value, dt760_332.CS25_SerieColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CS25_NumEstr() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_NumEstrColumn), dt760_332.CS25_NumEstrColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_NumEstrColumn), Value, dt760_332.CS25_NumEstrColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_SottNum() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_SottNumColumn), dt760_332.CS25_SottNumColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_SottNumColumn), Value, dt760_332.CS25_SottNumColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_CodComUffReg() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_CodComUffRegColumn), dt760_332.CS25_CodComUffRegColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_CodComUffRegColumn), Value, dt760_332.CS25_CodComUffRegColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_AccData() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_AccDataColumn), dt760_332.CS25_AccDataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_AccDataColumn), Value, dt760_332.CS25_AccDataColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_AccNum() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_AccNumColumn), dt760_332.CS25_AccNumColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_AccNumColumn), Value, dt760_332.CS25_AccNumColumn.ColumnName)
            End Set
        End Property

        Public Property CS25_AccCodPro() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_AccCodProColumn), dt760_332.CS25_AccCodProColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_AccCodProColumn), Value, dt760_332.CS25_AccCodProColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The CS21 properties work exactly like the CS20 ones, with the same helpers, value checks
        ''' and bolNegative overloads, but they write to their own columns.
        ''' </summary>
        Public Property CS21_Anno() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS21_AnnoColumn), dt760_332.CS21_AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS21_AnnoColumn), Value, dt760_332.CS21_AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The same 0 to 13 list as CS20_Tipo.
        ''' </summary>
        Public Property CS21_Tipo() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS21_TipoColumn), dt760_332.CS21_TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' 13 is stored, and 14 or -1 brings up the message box, as traced for CS20_Tipo.
                If "0|1|2|3|4|5|6|7|8|9|10|11|12|13".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS21_Tipo della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS21_TipoColumn), Value, dt760_332.CS21_TipoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property CS21_ParIva() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS21_ParIvaColumn), dt760_332.CS21_ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS21_ParIvaColumn), Value, dt760_332.CS21_ParIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Plain and flagged Int64 accessors, as for CS20_ImpSpesa.
        ''' </summary>
        Public Property CS21_ImpSpesa() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_ImpSpesaColumn), dt760_332.CS21_ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS21_ImpSpesaColumn), Value, dt760_332.CS21_ImpSpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS21_ImpSpesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_ImpSpesaColumn), dt760_332.CS21_ImpSpesaColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property CS21_Spesa() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_SpesaColumn), dt760_332.CS21_SpesaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS21_SpesaColumn), Value, dt760_332.CS21_SpesaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS21_Spesa(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_SpesaColumn), dt760_332.CS21_SpesaColumn.ColumnName, bolNegative)
            End Get

        End Property

        Public Property CS21_Detrazione() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_DetrazioneColumn), dt760_332.CS21_DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS21_DetrazioneColumn), Value, dt760_332.CS21_DetrazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS21_Detrazione(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_DetrazioneColumn), dt760_332.CS21_DetrazioneColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' No value list, like CS20_Rata.
        ''' </summary>
        Public Property CS21_Rata() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS21_RataColumn), dt760_332.CS21_RataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_332.CS21_RataColumn), Value, dt760_332.CS21_RataColumn.ColumnName)
            End Set
        End Property

        Public Property CS21_ImpRata() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_ImpRataColumn), dt760_332.CS21_ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS21_ImpRataColumn), Value, dt760_332.CS21_ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS21_ImpRata(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS21_ImpRataColumn), dt760_332.CS21_ImpRataColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' No value list, like CS20_NumOrdImm.
        ''' </summary>
        Public Property CS21_NumOrdImm() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS21_NumOrdImmColumn), dt760_332.CS21_NumOrdImmColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                SetField(Me(dt760_332.CS21_NumOrdImmColumn), Value, dt760_332.CS21_NumOrdImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the _1 column and not CS23_IdImmobile. The two hold independent values.
        ''' </summary>
        Public Property CS23_IdImmobile_1() As System.Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS23_IdImmobile_1Column), dt760_332.CS23_IdImmobile_1Column.ColumnName, False)
            End Get
            Set(ByVal Value As System.Int64)
                SetField(Me(dt760_332.CS23_IdImmobile_1Column), Value, dt760_332.CS23_IdImmobile_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Torna il Test integrale degli elementi presenti nella tabella ed e' utile passare il parametro bolNegative = true
        ''' per il controllo di record duplicati quando vanno invertiti segni dei record
        ''' </summary>
        ''' <param name="bolNegative">Passare a True se le colonne con tipo Long vanno moltiplicate per -1</param>
        Public ReadOnly Property CS23_IdImmobile_1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_332.CS23_IdImmobile_1Column), dt760_332.CS23_IdImmobile_1Column.ColumnName, bolNegative)
            End Get

        End Property

        Public Property CS23_IdFabbricato_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_IdFabbricato_1Column), dt760_332.CS23_IdFabbricato_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_IdFabbricato_1Column), Value, dt760_332.CS23_IdFabbricato_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_Condominio_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Condominio_1Column), dt760_332.CS23_Condominio_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Condominio_1Column), Value, dt760_332.CS23_Condominio_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_CodCom_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_CodCom_1Column), dt760_332.CS23_CodCom_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_CodCom_1Column), Value, dt760_332.CS23_CodCom_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_FlagLoc_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_FlagLoc_1Column), dt760_332.CS23_FlagLoc_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_FlagLoc_1Column), Value, dt760_332.CS23_FlagLoc_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 2 list as CS23_CatTerUrb. The message names the _1 column, so the user can
        ''' tell which one rejected the value.
        ''' </summary>
        Public Property CS23_CatTerUrb_1() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS23_CatTerUrb_1Column), dt760_332.CS23_CatTerUrb_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' 2 is stored, while 3 is rejected and the cell keeps its previous value.
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS23_CatTerUrb_1 della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS23_CatTerUrb_1Column), Value, dt760_332.CS23_CatTerUrb_1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property CS23_CatImmPor_1() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS23_CatImmPor_1Column), dt760_332.CS23_CatImmPor_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                If "0|1|2".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS23_CatImmPor_1 della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS23_CatImmPor_1Column), Value, dt760_332.CS23_CatImmPor_1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property CS23_Sezione_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Sezione_1Column), dt760_332.CS23_Sezione_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Sezione_1Column), Value, dt760_332.CS23_Sezione_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_Foglio_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Foglio_1Column), dt760_332.CS23_Foglio_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Foglio_1Column), Value, dt760_332.CS23_Foglio_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_Part1_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Part1_1Column), dt760_332.CS23_Part1_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Part1_1Column), Value, dt760_332.CS23_Part1_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_Part2_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_Part2_1Column), dt760_332.CS23_Part2_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_Part2_1Column), Value, dt760_332.CS23_Part2_1Column.ColumnName)
            End Set
        End Property

        Public Property CS23_SubAlt_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS23_SubAlt_1Column), dt760_332.CS23_SubAlt_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS23_SubAlt_1Column), Value, dt760_332.CS23_SubAlt_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_Condominio_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_Condominio_1Column), dt760_332.CS25_Condominio_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_Condominio_1Column), Value, dt760_332.CS25_Condominio_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_Data_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_Data_1Column), dt760_332.CS25_Data_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_Data_1Column), Value, dt760_332.CS25_Data_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same 0 to 5 list as CS25_Serie, applied to the _1 column.
        ''' </summary>
        Public Property CS25_Serie_1() As System.Int16
            Get
                Return GetFieldShort(Me(dt760_332.CS25_Serie_1Column), dt760_332.CS25_Serie_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' For 5, the text "5" is found and the value is stored. For 10, the text "10" is
                ' absent and it is rejected.
                If "0|1|2|3|4|5".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS25_Serie_1 della tabella 760_332", Value.ToString()))
                Else
                    SetField(Me(dt760_332.CS25_Serie_1Column), Value, dt760_332.CS25_Serie_1Column.ColumnName)
                End If
            End Set
        End Property

        Public Property CS25_NumEstr_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_NumEstr_1Column), dt760_332.CS25_NumEstr_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_NumEstr_1Column), Value, dt760_332.CS25_NumEstr_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_SottNum_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_SottNum_1Column), dt760_332.CS25_SottNum_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_SottNum_1Column), Value, dt760_332.CS25_SottNum_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_CodComUffReg_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_CodComUffReg_1Column), dt760_332.CS25_CodComUffReg_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_CodComUffReg_1Column), Value, dt760_332.CS25_CodComUffReg_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_AccData_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_AccData_1Column), dt760_332.CS25_AccData_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_AccData_1Column), Value, dt760_332.CS25_AccData_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_AccNum_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_AccNum_1Column), dt760_332.CS25_AccNum_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_AccNum_1Column), Value, dt760_332.CS25_AccNum_1Column.ColumnName)
            End Set
        End Property

        Public Property CS25_AccCodPro_1() As System.String
            Get
                Return GetFieldString(Me(dt760_332.CS25_AccCodPro_1Column), dt760_332.CS25_AccCodPro_1Column.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.CS25_AccCodPro_1Column), Value, dt760_332.CS25_AccCodPro_1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth key part. Changing it on a row in the table re-checks the
        ''' unique key, and FindByKey afterwards needs the new value.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return GetFieldString(Me(dt760_332.Sys_NumArcColumn), dt760_332.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                SetField(Me(dt760_332.Sys_NumArcColumn), Value, dt760_332.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt, because the column is Int32. A row always has a value here,
        ''' because NewRow assigns the next identity.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dt760_332.Sys_IdentityColumn), dt760_332.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Writing a value overrides the automatic number. A value equal to another row
                ' whose other four key parts are the same throws ConstraintException.
                SetField(Me(dt760_332.Sys_IdentityColumn), Value, dt760_332.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set before Add_760_332Row, because the column refuses nulls and has
        ''' no default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dt760_332.Sys_NumDicColumn), dt760_332.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                ' Any Int32 value is stored as given. There is no value list or uniqueness rule
                ' for this column.
                SetField(Me(dt760_332.Sys_NumDicColumn), Value, dt760_332.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


    End Class
#End Region

End Class
