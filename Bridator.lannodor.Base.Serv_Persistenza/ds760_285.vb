Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

#Region "dataset 760_285"

''' <summary>
''' A typed dataset holding the single table "760_285". DebuggerStepThrough makes the debugger step
''' over bridator members. The protected constructor restores it from a serialized schema and data.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_285
    Inherits DataSetBase


    ''' <summary>
    ''' Refers to the "760_285" table in Tables. It is set by InitClass or InitVars and is Nothing
    ''' before either runs.
    ''' </summary>
    Private dt760_285 As _760_285DataTable

    ''' <summary>
    ''' Builds the dataset with the built-in layout. After this constructor, _760_285 returns a
    ''' typed table that already has its 59 columns and its four-column primary key, so rows can be
    ''' created and added at once.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs first, so the Tables collection exists before InitClass adds
        ' the typed table to it.
        MyBase.New()
        ' Without this call Tables stays empty and the _760_285 property returns Nothing.
        Me.InitClass()
    End Sub

#Region " Costruttore per la deserializzazione e per gestire l'evoluzione dello schema "

    ''' <summary>
    ''' The schema is applied before GetSerializationData, so the rows read at the end go into the
    ''' typed table and bridator columns. A missing "XmlSchema" entry in info makes GetValue throw.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' Only the base dataset is built at this point. The branch below picks between the stored
        ' schema and InitClass, and GetSerializationData loads the rows last, whichever branch
        ' ran.
        MyBase.New()

        'prima in schema
        Dim schema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        ' Is and = bind left to right here, so the test reads (schema Is Nothing) = False. The
        ' stored-schema branch runs whenever the serialization data held a schema string.
        If schema Is Nothing = False Then
            'nuova versione schema
            Dim ds As New DataSet
            ' The schema is read into a plain DataSet first. Only bridator "760_285" table is turned
            ' into the typed class, and the rest is brought over by the Merge below.
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(schema)))

            ' The same left-to-right reading applies. The typed table is created only when the
            ' stored schema names a table exactly 760_285. Any other tables in that schema still
            ' arrive through the Merge below, as plain DataTable objects.
            If ds.Tables("760_285") Is Nothing = False Then
                ' This constructor takes only the table name, and the columns arrive in the Merge
                ' below. Because a table with the same name is already present, Merge fills this
                ' typed instance and does not add a plain DataTable.
                Me.Tables.Add(New _760_285DataTable(ds.Tables("760_285")))
            End If
            ' The name comes from the stored schema, not from InitClass. A deserialized dataset
            ' therefore keeps the name it was serialized with.
            Me.DataSetName = ds.DataSetName
            ' This is set before Merge and GetSerializationData. When the stored schema had
            ' constraints off, the rows loaded later are not checked against the primary key.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add every column, constraint and table that the
            ' schema defines and this dataset lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' After Merge the columns exist, but the typed fields are still Nothing. InitVars
            ' binds them by name, and any column the schema lacks leaves bridator field Nothing.
            Me.InitVars()
        Else
            ' When no schema was stored, the built-in layout is used, the same as in the
            ' parameterless constructor.
            Me.InitClass()
        End If

        ' Loads the serialized row data into the tables set up above.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

    ''' <summary>
    ''' Called after Merge in the deserializing constructor and after MyBase.Clone in Clone. Both
    ''' steps leave new table and column objects that the typed fields must be pointed at again.
    ''' </summary>
    Friend Sub InitVars()
        ' With no table named "760_285" this gives Nothing, the line below skips the column
        ' binding, and _760_285 returns Nothing. A table with that name that is not a
        ' _760_285DataTable throws InvalidCastException.
        Me.dt760_285 = CType(MyBase.Tables("760_285"), _760_285DataTable)
        ' Skipping the inner call on a missing table keeps this method from throwing
        ' NullReferenceException. That case arises for a dataset rebuilt from a schema that has no
        ' 760_285 table.
        If Me.dt760_285 Is Nothing = False Then Me.dt760_285.InitVars()
    End Sub

    ''' <summary>
    ''' Runs from the parameterless constructor, and from the deserializing constructor when no
    ''' schema was stored. It expects no table named 760_285 in Tables yet, since adding a second
    ''' table with that name throws DuplicateNameException.
    ''' </summary>
    Private Sub InitClass()
        ' The dataset name is the root element name when the dataset is written as XML.
        Me.DataSetName = "ds760_285"
        ' Constraints are enforced from the start, so the primary key is checked on every row that
        ' is added.
        Me.EnforceConstraints = True

        ' The parameterless table constructor builds every column and the key. The constructor
        ' taking a DataTable builds no columns at all.
        Me.dt760_285 = New _760_285DataTable()
        ' The table must be in Tables under "760_285" so that InitVars and Clone can find it again
        ' by name.
        MyBase.Tables.Add(Me.dt760_285)
    End Sub


    '***************** metodi generati

    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Keeps the Tables collection from being serialized as a property, because InitClass or
        ' the stored schema recreates the table.
        Return False
    End Function

    ''' <summary>
    ''' No relations are defined in this dataset, so there is nothing to write for Relations either.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type only, so a table whose type derives from objtype is not
    ''' returned. Returns Nothing when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' Example: after InitClass, GetTabellaByType(GetType(ds760_285._760_285DataTable)) returns
        ' the typed table. GetType(DataTableBase) returns Nothing, because no table's own class is
        ' exactly DataTableBase.
        Dim dt As DataTable
        ' The loop covers every table in Tables, including plain tables brought in by Merge during
        ' deserialization.
        For Each dt In MyBase.Tables
            ' When objtype is Nothing, no comparison is True, so the loop ends and the Nothing
            ' below is returned.
            If dt.GetType() Is objtype Then
                ' The first match in Tables order wins, so a second table of the same class is
                ' never returned.
                Return CType(dt, DataTableBase)
            End If
        Next
        ' Reached when Tables is empty or when no table's class equals objtype.
        Return Nothing
    End Function

    '***************** proprieta' delle tabelle

    Public ReadOnly Property _760_285() As _760_285DataTable
        Get
            ' Returns the field set by InitClass or InitVars rather than looking in Tables again.
            ' A table put into Tables without a later InitVars call is not seen here.
            Return Me.dt760_285
        End Get
    End Property

    ' **** override metodi ereditati

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies the structure but no rows. The cast holds because the clone is
        ' created with this dataset's own runtime type.
        Dim cln760_285 As ds760_285 = CType(MyBase.Clone, ds760_285)
        ' Rebinds the typed field and the column fields to the clone's own table and columns, so
        ' they do not point at the source.
        cln760_285.InitVars()
        ' The returned clone has the same table, columns and key as this dataset, and it holds no
        ' rows.
        Return cln760_285
    End Function


#Region "_760_285DataTable"

    ''' <summary>
    ''' A typed table over "760_285" with a composite primary key. The dc fields must refer to the
    ''' columns currently in Columns, so InitVars has to run after any step that replaces the
    ''' columns.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_285DataTable
        Inherits DataTableBase
        Implements IEnumerable


#Region "Codice specifico della tabella"
        'Colonne fisiche
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' DatVar, OraVar, FLAG and FlagEdit are short string columns whose limits are set in
        ''' InitClass.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' dcChiavePadre, dcChiaveCustom and dcChiaveMov, together with dcSys_NumArc below, are the
        ''' four columns of the primary key built at the end of InitClass.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcChiaveMov As DataColumn
        ''' <summary>
        ''' Int16 column. Its row property accepts only the values 0 and 1.
        ''' </summary>
        Private dcCalc_ME As DataColumn
        ''' <summary>
        ''' dcME27_CodFis and dcME27_FisEst are the last string columns before the numeric block,
        ''' with limits of 11 and 20 characters.
        ''' </summary>
        Private dcME27_CodFis As DataColumn
        Private dcME27_FisEst As DataColumn
        ''' <summary>
        ''' CredUtII_A is Int64 and NumSezII_A below is Int16.
        ''' </summary>
        Private dcCredUtII_A As DataColumn
        Private dcNumSezII_A As DataColumn
        ''' <summary>
        ''' The five ME31 fields are Int64 columns.
        ''' </summary>
        Private dcME31_EccImpNaz As DataColumn
        Private dcME31_EccImpEst As DataColumn
        Private dcME31_Credito As DataColumn
        Private dcME31_EccImpNazRes As DataColumn
        Private dcME31_EccImpEstRes As DataColumn
        ''' <summary>
        ''' ME33 and ME34 each run from c1 to c9, giving nine Int64 columns apiece.
        ''' </summary>
        Private dcME33_EccImpNazc1 As DataColumn
        Private dcME33_EccImpNazc2 As DataColumn
        Private dcME33_EccImpNazc3 As DataColumn
        Private dcME33_EccImpNazc4 As DataColumn
        Private dcME33_EccImpNazc5 As DataColumn
        Private dcME33_EccImpNazc6 As DataColumn
        Private dcME33_EccImpNazc7 As DataColumn
        Private dcME33_EccImpNazc8 As DataColumn
        Private dcME33_EccImpNazc9 As DataColumn
        Private dcME34_EccImpEstc1 As DataColumn
        Private dcME34_EccImpEstc2 As DataColumn
        Private dcME34_EccImpEstc3 As DataColumn
        Private dcME34_EccImpEstc4 As DataColumn
        Private dcME34_EccImpEstc5 As DataColumn
        Private dcME34_EccImpEstc6 As DataColumn
        Private dcME34_EccImpEstc7 As DataColumn
        Private dcME34_EccImpEstc8 As DataColumn
        Private dcME34_EccImpEstc9 As DataColumn
        ''' <summary>
        ''' ME35 and ME36 start at c2, giving eight Int64 columns apiece. Neither has a c1 column,
        ''' field or property.
        ''' </summary>
        Private dcME35_ImpNazResc2 As DataColumn
        Private dcME35_ImpNazResc3 As DataColumn
        Private dcME35_ImpNazResc4 As DataColumn
        Private dcME35_ImpNazResc5 As DataColumn
        Private dcME35_ImpNazResc6 As DataColumn
        Private dcME35_ImpNazResc7 As DataColumn
        Private dcME35_ImpNazResc8 As DataColumn
        Private dcME35_ImpNazResc9 As DataColumn
        Private dcME36_ImpEstResc2 As DataColumn
        Private dcME36_ImpEstResc3 As DataColumn
        Private dcME36_ImpEstResc4 As DataColumn
        Private dcME36_ImpEstResc5 As DataColumn
        Private dcME36_ImpEstResc6 As DataColumn
        Private dcME36_ImpEstResc7 As DataColumn
        Private dcME36_ImpEstResc8 As DataColumn
        Private dcME36_ImpEstResc9 As DataColumn
        ''' <summary>
        ''' ME37_TotNaz through ME37_ValRif are Int64 columns, except ME37_Flag, which is Int16.
        ''' </summary>
        Private dcME37_TotNaz As DataColumn
        Private dcME37_TotEst As DataColumn
        Private dcME37_Cred As DataColumn
        Private dcME37_Flag As DataColumn
        Private dcME37_ValRif As DataColumn
        ''' <summary>
        ''' The three Sys fields close the layout at ordinals 56, 57 and 58 in Columns.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Builds the full column layout for a newly created dataset. The property values below
        ''' must stay the same as those in the other constructor.
        ''' </summary>
        Friend Sub New()
            ' The table name is fixed here. ds760_285.InitVars and InitClass both find the table
            ' in Tables under exactly this name.
            MyBase.New("760_285")
            ' Columns and the key are created before the table properties below are set. The
            ' constructor taking a DataTable sets the same properties but creates no columns.
            Me.InitClass()
            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs are
            ' DataTableBase members. Both constructors give them identical values, so a table
            ' built either way carries the same settings.
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Only the name is taken from table, and no columns are created here. The column fields
        ''' stay Nothing until the columns exist and InitVars has run, so the row properties cannot
        ''' be used before that.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' Only table.TableName is read. Passing Nothing throws NullReferenceException before
            ' the base constructor runs, and a table with another name produces a typed table that
            ' ds760_285.InitVars will not find under 760_285.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Each field is bound to the column with the same name. A name missing from Columns gives
        ''' Nothing, not an error. The names must match those used in InitClass exactly.
        ''' </summary>
        Friend Sub InitVars()
            ' Column lookup by name falls back to a case-insensitive match when no exact match
            ' exists. Example: if the stored schema had no ME37_Flag column, dcME37_Flag stays
            ' Nothing and reading row.ME37_Flag throws ArgumentNullException from the row indexer.
            Me.dcFLAG = Me.Columns("FLAG")
            Me.dcDatVar = Me.Columns("DatVar")
            Me.dcOraVar = Me.Columns("OraVar")
            Me.dcFlagEdit = Me.Columns("FlagEdit")
            Me.dcChiavePadre = Me.Columns("ChiavePadre")
            Me.dcChiaveCustom = Me.Columns("ChiaveCustom")
            ' Key columns are bound like any other column. The primary key itself comes from
            ' whatever the stored schema defined and Merge brought in, not from InitClass.
            Me.dcChiaveMov = Me.Columns("ChiaveMov")
            Me.dcCalc_ME = Me.Columns("Calc_ME")
            Me.dcME27_CodFis = Me.Columns("ME27_CodFis")
            Me.dcME27_FisEst = Me.Columns("ME27_FisEst")
            Me.dcCredUtII_A = Me.Columns("CredUtII_A")
            Me.dcNumSezII_A = Me.Columns("NumSezII_A")
            Me.dcME31_EccImpNaz = Me.Columns("ME31_EccImpNaz")
            Me.dcME31_EccImpEst = Me.Columns("ME31_EccImpEst")
            Me.dcME31_Credito = Me.Columns("ME31_Credito")
            Me.dcME31_EccImpNazRes = Me.Columns("ME31_EccImpNazRes")
            Me.dcME31_EccImpEstRes = Me.Columns("ME31_EccImpEstRes")
            Me.dcME33_EccImpNazc1 = Me.Columns("ME33_EccImpNazc1")
            Me.dcME33_EccImpNazc2 = Me.Columns("ME33_EccImpNazc2")
            Me.dcME33_EccImpNazc3 = Me.Columns("ME33_EccImpNazc3")
            Me.dcME33_EccImpNazc4 = Me.Columns("ME33_EccImpNazc4")
            Me.dcME33_EccImpNazc5 = Me.Columns("ME33_EccImpNazc5")
            Me.dcME33_EccImpNazc6 = Me.Columns("ME33_EccImpNazc6")
            Me.dcME33_EccImpNazc7 = Me.Columns("ME33_EccImpNazc7")
            Me.dcME33_EccImpNazc8 = Me.Columns("ME33_EccImpNazc8")
            Me.dcME33_EccImpNazc9 = Me.Columns("ME33_EccImpNazc9")
            Me.dcME34_EccImpEstc1 = Me.Columns("ME34_EccImpEstc1")
            Me.dcME34_EccImpEstc2 = Me.Columns("ME34_EccImpEstc2")
            Me.dcME34_EccImpEstc3 = Me.Columns("ME34_EccImpEstc3")
            Me.dcME34_EccImpEstc4 = Me.Columns("ME34_EccImpEstc4")
            Me.dcME34_EccImpEstc5 = Me.Columns("ME34_EccImpEstc5")
            Me.dcME34_EccImpEstc6 = Me.Columns("ME34_EccImpEstc6")
            Me.dcME34_EccImpEstc7 = Me.Columns("ME34_EccImpEstc7")
            Me.dcME34_EccImpEstc8 = Me.Columns("ME34_EccImpEstc8")
            Me.dcME34_EccImpEstc9 = Me.Columns("ME34_EccImpEstc9")
            Me.dcME35_ImpNazResc2 = Me.Columns("ME35_ImpNazResc2")
            Me.dcME35_ImpNazResc3 = Me.Columns("ME35_ImpNazResc3")
            Me.dcME35_ImpNazResc4 = Me.Columns("ME35_ImpNazResc4")
            Me.dcME35_ImpNazResc5 = Me.Columns("ME35_ImpNazResc5")
            Me.dcME35_ImpNazResc6 = Me.Columns("ME35_ImpNazResc6")
            Me.dcME35_ImpNazResc7 = Me.Columns("ME35_ImpNazResc7")
            Me.dcME35_ImpNazResc8 = Me.Columns("ME35_ImpNazResc8")
            Me.dcME35_ImpNazResc9 = Me.Columns("ME35_ImpNazResc9")
            Me.dcME36_ImpEstResc2 = Me.Columns("ME36_ImpEstResc2")
            Me.dcME36_ImpEstResc3 = Me.Columns("ME36_ImpEstResc3")
            Me.dcME36_ImpEstResc4 = Me.Columns("ME36_ImpEstResc4")
            Me.dcME36_ImpEstResc5 = Me.Columns("ME36_ImpEstResc5")
            Me.dcME36_ImpEstResc6 = Me.Columns("ME36_ImpEstResc6")
            Me.dcME36_ImpEstResc7 = Me.Columns("ME36_ImpEstResc7")
            Me.dcME36_ImpEstResc8 = Me.Columns("ME36_ImpEstResc8")
            Me.dcME36_ImpEstResc9 = Me.Columns("ME36_ImpEstResc9")
            Me.dcME37_TotNaz = Me.Columns("ME37_TotNaz")
            Me.dcME37_TotEst = Me.Columns("ME37_TotEst")
            Me.dcME37_Cred = Me.Columns("ME37_Cred")
            Me.dcME37_Flag = Me.Columns("ME37_Flag")
            Me.dcME37_ValRif = Me.Columns("ME37_ValRif")
            Me.dcSys_NumArc = Me.Columns("Sys_NumArc")
            ' In the deserializing path, the auto-increment and nullability settings of
            ' Sys_Identity come from the stored schema, not from InitClass.
            Me.dcSys_Identity = Me.Columns("Sys_Identity")
            Me.dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Columns are added in this order, which is their ordinal position in the table. A string
        ''' longer than bridator column's MaxLength is rejected with an ArgumentException when it is
        ''' assigned.
        ''' </summary>
        Private Sub InitClass()
            ' The expression argument is Nothing, so every column stores values instead of
            ' computing them. Element mapping writes each column as a child element when the table
            ' is saved as XML.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A one-character flag, so any longer string is rejected.
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add assigns ordinals in call order, so FLAG becomes ordinal 0 and each later
            ' column takes the next number.
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Example: "123456" fits the six characters allowed, while "1234567" is rejected when
            ' it is assigned.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Example: "1234" fits the four-character limit, and "12345" is rejected.
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The same one-character limit as FLAG.
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Up to four characters. As a key part this column also becomes non-nullable once the
            ' constraint at the end of InitClass is added.
            Me.dcChiavePadre.MaxLength = 4
            ' The PK extended property creates no constraint. The actual key is the
            ' UniqueConstraint added at the end of this method.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom allows three characters, one fewer than the other two Chiave columns.
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Four characters, the same limit as ChiavePadre.
            Me.dcChiaveMov.MaxLength = 4
            Me.dcChiaveMov.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveMov)
            ' The 0/1 rule for Calc_ME is enforced only in the row's property setter. Values that
            ' arrive through Merge, deserialization or the DataRow indexer are not checked.
            Me.dcCalc_ME = New DataColumn("Calc_ME", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_ME)
            Me.dcME27_CodFis = New DataColumn("ME27_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Eleven characters at most, so a twelve-character string is rejected.
            Me.dcME27_CodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcME27_CodFis)
            Me.dcME27_FisEst = New DataColumn("ME27_FisEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Twenty characters at most, the widest string column in this table.
            Me.dcME27_FisEst.MaxLength = 20
            MyBase.Columns.Add(Me.dcME27_FisEst)
            ' No MaxLength is set on numeric columns, because MaxLength applies only to string
            ' columns.
            Me.dcCredUtII_A = New DataColumn("CredUtII_A", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredUtII_A)
            ' An Int16 column holds -32768 through 32767.
            Me.dcNumSezII_A = New DataColumn("NumSezII_A", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumSezII_A)
            ' No numeric column here sets AllowDBNull, so each one keeps the default of True and
            ' starts as DBNull in a new row.
            Me.dcME31_EccImpNaz = New DataColumn("ME31_EccImpNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME31_EccImpNaz)
            Me.dcME31_EccImpEst = New DataColumn("ME31_EccImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME31_EccImpEst)
            Me.dcME31_Credito = New DataColumn("ME31_Credito", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME31_Credito)
            Me.dcME31_EccImpNazRes = New DataColumn("ME31_EccImpNazRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME31_EccImpNazRes)
            Me.dcME31_EccImpEstRes = New DataColumn("ME31_EccImpEstRes", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME31_EccImpEstRes)
            ' The nine ME33 columns take ordinals 17 to 25.
            Me.dcME33_EccImpNazc1 = New DataColumn("ME33_EccImpNazc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc1)
            Me.dcME33_EccImpNazc2 = New DataColumn("ME33_EccImpNazc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc2)
            Me.dcME33_EccImpNazc3 = New DataColumn("ME33_EccImpNazc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc3)
            Me.dcME33_EccImpNazc4 = New DataColumn("ME33_EccImpNazc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc4)
            Me.dcME33_EccImpNazc5 = New DataColumn("ME33_EccImpNazc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc5)
            Me.dcME33_EccImpNazc6 = New DataColumn("ME33_EccImpNazc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc6)
            Me.dcME33_EccImpNazc7 = New DataColumn("ME33_EccImpNazc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc7)
            Me.dcME33_EccImpNazc8 = New DataColumn("ME33_EccImpNazc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc8)
            Me.dcME33_EccImpNazc9 = New DataColumn("ME33_EccImpNazc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME33_EccImpNazc9)
            ' The nine ME34 columns take ordinals 26 to 34.
            Me.dcME34_EccImpEstc1 = New DataColumn("ME34_EccImpEstc1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc1)
            Me.dcME34_EccImpEstc2 = New DataColumn("ME34_EccImpEstc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc2)
            Me.dcME34_EccImpEstc3 = New DataColumn("ME34_EccImpEstc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc3)
            Me.dcME34_EccImpEstc4 = New DataColumn("ME34_EccImpEstc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc4)
            Me.dcME34_EccImpEstc5 = New DataColumn("ME34_EccImpEstc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc5)
            Me.dcME34_EccImpEstc6 = New DataColumn("ME34_EccImpEstc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc6)
            Me.dcME34_EccImpEstc7 = New DataColumn("ME34_EccImpEstc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc7)
            Me.dcME34_EccImpEstc8 = New DataColumn("ME34_EccImpEstc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc8)
            Me.dcME34_EccImpEstc9 = New DataColumn("ME34_EccImpEstc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME34_EccImpEstc9)
            ' The eight ME35 columns, c2 through c9, take ordinals 35 to 42.
            Me.dcME35_ImpNazResc2 = New DataColumn("ME35_ImpNazResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc2)
            Me.dcME35_ImpNazResc3 = New DataColumn("ME35_ImpNazResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc3)
            Me.dcME35_ImpNazResc4 = New DataColumn("ME35_ImpNazResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc4)
            Me.dcME35_ImpNazResc5 = New DataColumn("ME35_ImpNazResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc5)
            Me.dcME35_ImpNazResc6 = New DataColumn("ME35_ImpNazResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc6)
            Me.dcME35_ImpNazResc7 = New DataColumn("ME35_ImpNazResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc7)
            Me.dcME35_ImpNazResc8 = New DataColumn("ME35_ImpNazResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc8)
            Me.dcME35_ImpNazResc9 = New DataColumn("ME35_ImpNazResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME35_ImpNazResc9)
            ' The eight ME36 columns, c2 through c9, take ordinals 43 to 50.
            Me.dcME36_ImpEstResc2 = New DataColumn("ME36_ImpEstResc2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc2)
            Me.dcME36_ImpEstResc3 = New DataColumn("ME36_ImpEstResc3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc3)
            Me.dcME36_ImpEstResc4 = New DataColumn("ME36_ImpEstResc4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc4)
            Me.dcME36_ImpEstResc5 = New DataColumn("ME36_ImpEstResc5", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc5)
            Me.dcME36_ImpEstResc6 = New DataColumn("ME36_ImpEstResc6", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc6)
            Me.dcME36_ImpEstResc7 = New DataColumn("ME36_ImpEstResc7", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc7)
            Me.dcME36_ImpEstResc8 = New DataColumn("ME36_ImpEstResc8", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc8)
            Me.dcME36_ImpEstResc9 = New DataColumn("ME36_ImpEstResc9", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME36_ImpEstResc9)
            ' The five ME37 columns take ordinals 51 to 55.
            Me.dcME37_TotNaz = New DataColumn("ME37_TotNaz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME37_TotNaz)
            Me.dcME37_TotEst = New DataColumn("ME37_TotEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME37_TotEst)
            Me.dcME37_Cred = New DataColumn("ME37_Cred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME37_Cred)
            ' ME37_Flag, Calc_ME and NumSezII_A are the only three Int16 columns in the table.
            Me.dcME37_Flag = New DataColumn("ME37_Flag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME37_Flag)
            Me.dcME37_ValRif = New DataColumn("ME37_ValRif", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcME37_ValRif)
            ' This is the fourth and last part of the primary key, and the only key column added
            ' after the numeric block.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A three-character value that is also the last part of the primary key.
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment numbers new rows 1, 2, 3 and so on, with seed 1 and step 1, and the
            ' column never holds a null.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Because DBNull is not allowed, assigning DBNull to Sys_Identity fails with
            ' NoNullAllowedException.
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            ' In a fresh table, the first three rows created through New_760_285Row get 1, 2 and
            ' 3.
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' An Int32 column with no default value, so a new row holds DBNull here until a number
            ' is assigned.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' This column is non-nullable and has no default or auto-increment. Sys_NumDic must
            ' therefore be set before Add_760_285Row, or the add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The last argument True makes this constraint the table's primary key over
            ' ChiavePadre, ChiaveCustom, ChiaveMov and Sys_NumArc, in that order. The four columns
            ' therefore become non-nullable, and FindByKey can use Rows.Find. With
            ' EnforceConstraints on, adding a row whose four values equal those of an existing row
            ' throws a ConstraintException. Sys_NumArc is part of the key even though only the
            ' other three carry the PK extended property.
            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_285", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcChiaveMov, Me.dcSys_NumArc}, True))
        End Sub

        '****** Proprieta' delle colonne
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' The ordinals in these comments belong to the InitClass layout, and a table
                ' rebuilt from a stored schema follows the schema's order. FLAG is ordinal 0, a
                ' string of at most one character. These column properties return Nothing until
                ' InitClass or InitVars has bound the field.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 1, a string of at most six characters.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 2, a string of at most four characters.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 3, a string of at most one character.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 4, a key column of at most four characters. It is the first value that FindByKey
        ''' expects.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 5, a key column of at most three characters. It is the second value that
        ''' FindByKey expects.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 6, a key column of at most four characters. It is the third value that FindByKey
        ''' expects.
        ''' </summary>
        Public ReadOnly Property ChiaveMovColumn() As DataColumn
            Get
                Return Me.dcChiaveMov
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 7, an Int16 column. The row property limits it to 0 and 1.
        ''' </summary>
        Public ReadOnly Property Calc_MEColumn() As DataColumn
            Get
                Return Me.dcCalc_ME
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 8, a string of at most eleven characters.
        ''' </summary>
        Public ReadOnly Property ME27_CodFisColumn() As DataColumn
            Get
                Return Me.dcME27_CodFis
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 9, a string of at most twenty characters.
        ''' </summary>
        Public ReadOnly Property ME27_FisEstColumn() As DataColumn
            Get
                Return Me.dcME27_FisEst
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 10, an Int64 column.
        ''' </summary>
        Public ReadOnly Property CredUtII_AColumn() As DataColumn
            Get
                Return Me.dcCredUtII_A
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 11, an Int16 column with no value restriction in its row property.
        ''' </summary>
        Public ReadOnly Property NumSezII_AColumn() As DataColumn
            Get
                Return Me.dcNumSezII_A
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 12, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpNazColumn() As DataColumn
            Get
                Return Me.dcME31_EccImpNaz
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 13, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpEstColumn() As DataColumn
            Get
                Return Me.dcME31_EccImpEst
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 14, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME31_CreditoColumn() As DataColumn
            Get
                Return Me.dcME31_Credito
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 15, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpNazResColumn() As DataColumn
            Get
                Return Me.dcME31_EccImpNazRes
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 16, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpEstResColumn() As DataColumn
            Get
                Return Me.dcME31_EccImpEstRes
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 17, the first of the nine ME33 columns.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc1Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc1
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 18.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc2Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc2
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 19.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc3Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc3
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 20.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc4Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc4
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 21.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc5Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc5
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 22.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc6Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc6
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 23.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc7Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc7
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 24.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc8Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc8
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 25, the last ME33 column.
        ''' </summary>
        Public ReadOnly Property ME33_EccImpNazc9Column() As DataColumn
            Get
                Return Me.dcME33_EccImpNazc9
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 26, the first of the nine ME34 columns.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc1Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc1
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 27.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc2Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc2
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 28.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc3Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc3
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 29.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc4Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc4
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 30.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc5Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc5
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 31.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc6Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc6
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 32.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc7Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc7
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 33.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc8Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc8
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 34, the last ME34 column.
        ''' </summary>
        Public ReadOnly Property ME34_EccImpEstc9Column() As DataColumn
            Get
                Return Me.dcME34_EccImpEstc9
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 35, the first ME35 column. The series starts at c2.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc2Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc2
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 36.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc3Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc3
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 37.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc4Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc4
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 38.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc5Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc5
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 39.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc6Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc6
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 40.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc7Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc7
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 41.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc8Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc8
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 42, the last ME35 column.
        ''' </summary>
        Public ReadOnly Property ME35_ImpNazResc9Column() As DataColumn
            Get
                Return Me.dcME35_ImpNazResc9
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 43, the first ME36 column. The series starts at c2.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc2Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc2
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 44.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc3Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc3
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 45.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc4Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc4
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 46.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc5Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc5
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 47.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc6Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc6
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 48.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc7Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc7
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 49.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc8Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc8
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 50, the last ME36 column.
        ''' </summary>
        Public ReadOnly Property ME36_ImpEstResc9Column() As DataColumn
            Get
                Return Me.dcME36_ImpEstResc9
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 51, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME37_TotNazColumn() As DataColumn
            Get
                Return Me.dcME37_TotNaz
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 52, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME37_TotEstColumn() As DataColumn
            Get
                Return Me.dcME37_TotEst
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 53, an Int64 column.
        ''' </summary>
        Public ReadOnly Property ME37_CredColumn() As DataColumn
            Get
                Return Me.dcME37_Cred
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 54, the Int16 column among the ME37 group.
        ''' </summary>
        Public ReadOnly Property ME37_FlagColumn() As DataColumn
            Get
                Return Me.dcME37_Flag
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 55, the last Int64 column.
        ''' </summary>
        Public ReadOnly Property ME37_ValRifColumn() As DataColumn
            Get
                Return Me.dcME37_ValRif
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 56, a key column of at most three characters. It is the fourth value that
        ''' FindByKey expects.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 57, the auto-increment Int32 column. It is not part of the key, so equal values
        ''' in two rows are not rejected.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Ordinal 58, a non-nullable Int32 column. It must hold a number before a row is added.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Rows.Count includes rows that are marked deleted and waiting for AcceptChanges, and the
        ''' indexer and enumerator return those rows too.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Example: two added rows with one of them deleted and not yet accepted still give
                ' 2 here.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_285Row
            Get
                ' An index outside 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index), _760_285Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies columns and constraints but no rows. The cast holds because the
        ''' clone is created with this table's runtime type.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_285DataTable = CType(MyBase.Clone(), _760_285DataTable)
            ' Rebinds the column fields to the clone's columns by name, so they do not point at
            ' the source table's columns.
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Every column except Sys_Identity starts as DBNull in the returned row. The four key
        ''' columns and Sys_NumDic therefore need values before Add_760_285Row accepts it.
        ''' </summary>
        Public Function New_760_285Row() As _760_285Row
            ' The new row is detached and belongs to no table's rows until Add_760_285Row is
            ' called. Bridator Sys_Identity value has already been assigned.
            Return CType(Me.NewRow(), _760_285Row)
        End Function

        ''' <summary>
        ''' The row must belong to this table. A row from another table, or Nothing, is refused with
        ''' an exception and nothing is removed.
        ''' </summary>
        Public Sub Remove_760_285Row(ByVal row As _760_285Row)
            ' Rows.Remove takes the row out at once, like Delete followed by AcceptChanges, so the
            ' removal is not kept as a pending deletion.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Once the row is added, later changes to its key columns are checked right away while
        ''' EnforceConstraints is on.
        ''' </summary>
        Public Sub Add_760_285Row(ByVal row As _760_285Row)
            ' Adding throws ConstraintException on a duplicate key, NoNullAllowedException when a
            ' key column or Sys_NumDic is null, and ArgumentException when the row already belongs
            ' to a table.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Items come back typed as Object, so a For Each over this table needs a loop variable of
        ''' type _760_285Row or a cast. Each element is a row made by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' The enumerator walks Rows directly. Adding or removing rows during the loop throws
            ' InvalidOperationException.
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' NewRow calls this override, which is how New_760_285Row can cast its result to
        ''' _760_285Row.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table creates is a _760_285Row, and the row constructor's cast relies
            ' on this.
            Return New _760_285Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it builds, matching the class returned by
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_285Row)
        End Function


#Region "Codice specifico della tabella"

        '          CHIAVI
        '          --  primaria

        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_285Row
            ' The values must follow the key column order ChiavePadre, ChiaveCustom, ChiaveMov,
            ' Sys_NumArc, because a different order compares against the wrong columns. The
            ' function returns Nothing when no row matches. It throws MissingPrimaryKeyException
            ' when the table has no primary key, which is the case for a table rebuilt from a
            ' schema that defines none.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_285Row)
        End Function

#End Region

    End Class
#End Region

#Region "_760_285Row"

    ''' <summary>
    ''' A typed row whose properties read and write the "760_285" columns through the cached table's
    ''' column fields. It is created only through NewRowFromBuilder.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _760_285Row
        Inherits DataRowBase


        ''' <summary>
        ''' Assigned only in the constructor and never changed afterwards. The row keeps this table
        ''' reference even after it is removed from Rows.
        ''' </summary>
        Private dt760_285 As _760_285DataTable

        ''' <summary>
        ''' The builder comes from the table's row creation path, which goes through
        ''' NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor attaches the row to the builder's table, which is why Me.Table
            ' is already set on the next line.
            MyBase.New(rb)
            ' The table reference is cached once, and every property below takes bridator column
            ' objects from it.
            Me.dt760_285 = CType(Me.Table, _760_285DataTable)
        End Sub


#Region "Proprieta' delle colonne"
        ''' <summary>
        ''' Every row property follows one path. It fetches the column from the cached table on each
        ''' access, so columns rebound by InitVars are picked up. It then reads the current value
        ''' with Me(column), which throws DeletedRowInaccessibleException on a deleted row.
        ''' </summary>
        Public Property FLAG() As System.String
            Get
                ' GetFieldString receives the current value, which is DBNull until something is
                ' stored, together with the column name.
                Return Me.GetFieldString(Me(Me.dt760_285.FLAGColumn), Me.dt760_285.FLAGColumn.ColumnName)
            End Get
            Set
                ' SetField receives the current value, the new value and the column name. A string
                ' longer than one character cannot be stored in FLAG.
                Me.SetField(Me(Me.dt760_285.FLAGColumn), Value, Me.dt760_285.FLAGColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' At most six characters can be stored in DatVar.
        ''' </summary>
        Public Property DatVar() As System.String
            Get
                ' Reads through the same GetFieldString path as FLAG.
                Return Me.GetFieldString(Me(Me.dt760_285.DatVarColumn), Me.dt760_285.DatVarColumn.ColumnName)
            End Get
            Set
                ' Example: assigning "1234567" cannot be stored, because the limit is six
                ' characters.
                Me.SetField(Me(Me.dt760_285.DatVarColumn), Value, Me.dt760_285.DatVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' At most four characters can be stored in OraVar.
        ''' </summary>
        Public Property OraVar() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.OraVarColumn), Me.dt760_285.OraVarColumn.ColumnName)
            End Get
            Set
                ' Example: "1234" can be stored and "12345" cannot.
                Me.SetField(Me(Me.dt760_285.OraVarColumn), Value, Me.dt760_285.OraVarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' At most one character can be stored in FlagEdit, the same limit as FLAG.
        ''' </summary>
        Public Property FlagEdit() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.FlagEditColumn), Me.dt760_285.FlagEditColumn.ColumnName)
            End Get
            Set
                ' Example: "A" can be stored and "AB" cannot.
                Me.SetField(Me(Me.dt760_285.FlagEditColumn), Value, Me.dt760_285.FlagEditColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The first key part. On an added row, a change that makes all four key values equal
        ''' another row's throws ConstraintException while constraints are enforced.
        ''' </summary>
        Public Property ChiavePadre() As System.String
            Get
                ' Returns whatever GetFieldString makes of the value, and a new row holds DBNull
                ' here.
                Return Me.GetFieldString(Me(Me.dt760_285.ChiavePadreColumn), Me.dt760_285.ChiavePadreColumn.ColumnName)
            End Get
            Set
                ' At most four characters can be stored. The key check happens on the change
                ' itself when the row is already in the table, or at Add_760_285Row when it is
                ' not.
                Me.SetField(Me(Me.dt760_285.ChiavePadreColumn), Value, Me.dt760_285.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The second key part, limited to three characters.
        ''' </summary>
        Public Property ChiaveCustom() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.ChiaveCustomColumn), Me.dt760_285.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                ' Example: "ABC" can be stored and "ABCD" cannot.
                Me.SetField(Me(Me.dt760_285.ChiaveCustomColumn), Value, Me.dt760_285.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The third key part, limited to four characters.
        ''' </summary>
        Public Property ChiaveMov() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.ChiaveMovColumn), Me.dt760_285.ChiaveMovColumn.ColumnName)
            End Get
            Set
                ' A value that completes a duplicate key on an added row is refused while
                ' constraints are enforced.
                Me.SetField(Me(Me.dt760_285.ChiaveMovColumn), Value, Me.dt760_285.ChiaveMovColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Calc_ME reads through GetFieldShort. The setter below is the only path in this file that
        ''' narrows the column's values.
        ''' </summary>
        Public Property Calc_ME() As System.Int16
            Get
                ' GetFieldShort receives DBNull when nothing has been stored yet.
                Return Me.GetFieldShort(Me(Me.dt760_285.Calc_MEColumn), Me.dt760_285.Calc_MEColumn.ColumnName)
            End Get
            Set
                ' Only 0 and 1 are stored. The Int16 is turned into text and searched for in
                ' "0|1", so 0 gives "0" and 1 gives "1", and both are found. 10 gives "10" and -1
                ' gives "-1", and neither is found. A rejected value shows a message box and
                ' leaves the column unchanged, and the caller gets no exception.
                If ("0|1".Contains(Value.ToString) = False) Then
                    ' Example: assigning 5 to a new row shows this message with 5 in place of {0},
                    ' and Calc_ME stays DBNull.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_ME della tabella 760_285", Value.ToString))
                Else
                    ' Accepted values take the same SetField path as every other column.
                    Me.SetField(Me(Me.dt760_285.Calc_MEColumn), Value, Me.dt760_285.Calc_MEColumn.ColumnName)
                End If
            End Set
        End Property


        ''' <summary>
        ''' At most eleven characters can be stored in ME27_CodFis.
        ''' </summary>
        Public Property ME27_CodFis() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.ME27_CodFisColumn), Me.dt760_285.ME27_CodFisColumn.ColumnName)
            End Get
            Set
                ' Example: an eleven-character string can be stored, and a twelve-character one
                ' cannot.
                Me.SetField(Me(Me.dt760_285.ME27_CodFisColumn), Value, Me.dt760_285.ME27_CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' At most twenty characters can be stored in ME27_FisEst.
        ''' </summary>
        Public Property ME27_FisEst() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.ME27_FisEstColumn), Me.dt760_285.ME27_FisEstColumn.ColumnName)
            End Get
            Set
                ' A string of twenty-one characters cannot be stored.
                Me.SetField(Me(Me.dt760_285.ME27_FisEstColumn), Value, Me.dt760_285.ME27_FisEstColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The getter passes False as the third argument, so row.CredUtII_A reads the same as
        ''' row.CredUtII_A(False). The setter has no such flag.
        ''' </summary>
        Public Overloads Property CredUtII_A() As System.Int64
            Get
                ' GetFieldlong receives the current value, the column name and False.
                Return Me.GetFieldlong(Me(Me.dt760_285.CredUtII_AColumn), Me.dt760_285.CredUtII_AColumn.ColumnName, False)
            End Get
            Set
                ' Any Int64 can be passed, up to 9,223,372,036,854,775,807.
                Me.SetField(Me(Me.dt760_285.CredUtII_AColumn), Value, Me.dt760_285.CredUtII_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless overload always passes False as the last argument of GetFieldlong.
        ''' This overload lets the caller choose that argument, and all Int64 properties below
        ''' follow the same pair pattern.
        ''' </summary>
        Public Overloads ReadOnly Property CredUtII_A(ByVal bolNegative As Boolean) As System.Int64
            Get
                ' The caller's flag goes straight to GetFieldlong. This overload has no setter, so
                ' writes go through the parameterless property.
                Return Me.GetFieldlong(Me(Me.dt760_285.CredUtII_AColumn), Me.dt760_285.CredUtII_AColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' NumSezII_A takes any Int16, unlike Calc_ME, and has no bolNegative overload.
        ''' </summary>
        Public Property NumSezII_A() As System.Int16
            Get
                Return Me.GetFieldShort(Me(Me.dt760_285.NumSezII_AColumn), Me.dt760_285.NumSezII_AColumn.ColumnName)
            End Get
            Set
                ' Any value from -32768 to 32767 is passed on to SetField.
                Me.SetField(Me(Me.dt760_285.NumSezII_AColumn), Value, Me.dt760_285.NumSezII_AColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The same pair pattern as CredUtII_A: the parameterless getter passes False, and the
        ''' overload below passes the caller's flag.
        ''' </summary>
        Public Overloads Property ME31_EccImpNaz() As System.Int64
            Get
                ' Equivalent to ME31_EccImpNaz(False).
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpNazColumn), Me.dt760_285.ME31_EccImpNazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME31_EccImpNazColumn), Value, Me.dt760_285.ME31_EccImpNazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It differs from the property above only in the flag handed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME31_EccImpNaz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpNazColumn), Me.dt760_285.ME31_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The parameterless getter passes False to GetFieldlong.
        ''' </summary>
        Public Overloads Property ME31_EccImpEst() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpEstColumn), Me.dt760_285.ME31_EccImpEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME31_EccImpEstColumn), Value, Me.dt760_285.ME31_EccImpEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. This overload passes bolNegative through instead of False.
        ''' </summary>
        Public Overloads ReadOnly Property ME31_EccImpEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpEstColumn), Me.dt760_285.ME31_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ME31_Credito follows the same pair pattern, and its getter is equivalent to
        ''' ME31_Credito(False).
        ''' </summary>
        Public Overloads Property ME31_Credito() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_CreditoColumn), Me.dt760_285.ME31_CreditoColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME31_CreditoColumn), Value, Me.dt760_285.ME31_CreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, with the caller choosing the third argument of GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME31_Credito(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_CreditoColumn), Me.dt760_285.ME31_CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The parameterless getter passes False, and the overload below passes the caller's flag.
        ''' </summary>
        Public Overloads Property ME31_EccImpNazRes() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpNazResColumn), Me.dt760_285.ME31_EccImpNazResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME31_EccImpNazResColumn), Value, Me.dt760_285.ME31_EccImpNazResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. There is no setter taking bolNegative.
        ''' </summary>
        Public Overloads ReadOnly Property ME31_EccImpNazRes(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpNazResColumn), Me.dt760_285.ME31_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Same pattern, with the getter equivalent to ME31_EccImpEstRes(False).
        ''' </summary>
        Public Overloads Property ME31_EccImpEstRes() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpEstResColumn), Me.dt760_285.ME31_EccImpEstResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME31_EccImpEstResColumn), Value, Me.dt760_285.ME31_EccImpEstResColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes bolNegative through to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME31_EccImpEstRes(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME31_EccImpEstResColumn), Me.dt760_285.ME31_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The first ME33 property. All nine, c1 through c9, share this getter, setter and overload
        ''' shape, differing only in the column.
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc1() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc1Column), Me.dt760_285.ME33_EccImpNazc1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc1Column), Value, Me.dt760_285.ME33_EccImpNazc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, with bolNegative passed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc1Column), Me.dt760_285.ME33_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc2(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc2Column), Me.dt760_285.ME33_EccImpNazc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc2Column), Value, Me.dt760_285.ME33_EccImpNazc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc2Column), Me.dt760_285.ME33_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc3(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc3() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc3Column), Me.dt760_285.ME33_EccImpNazc3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc3Column), Value, Me.dt760_285.ME33_EccImpNazc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc3Column), Me.dt760_285.ME33_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc4(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc4() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc4Column), Me.dt760_285.ME33_EccImpNazc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc4Column), Value, Me.dt760_285.ME33_EccImpNazc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc4Column), Me.dt760_285.ME33_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc5(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc5() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc5Column), Me.dt760_285.ME33_EccImpNazc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc5Column), Value, Me.dt760_285.ME33_EccImpNazc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc5Column), Me.dt760_285.ME33_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc6(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc6() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc6Column), Me.dt760_285.ME33_EccImpNazc6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc6Column), Value, Me.dt760_285.ME33_EccImpNazc6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc6Column), Me.dt760_285.ME33_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc7(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc7() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc7Column), Me.dt760_285.ME33_EccImpNazc7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc7Column), Value, Me.dt760_285.ME33_EccImpNazc7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc7Column), Me.dt760_285.ME33_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME33_EccImpNazc8(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc8() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc8Column), Me.dt760_285.ME33_EccImpNazc8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc8Column), Value, Me.dt760_285.ME33_EccImpNazc8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc8Column), Me.dt760_285.ME33_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The last ME33 property, with the getter equivalent to ME33_EccImpNazc9(False).
        ''' </summary>
        Public Overloads Property ME33_EccImpNazc9() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc9Column), Me.dt760_285.ME33_EccImpNazc9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME33_EccImpNazc9Column), Value, Me.dt760_285.ME33_EccImpNazc9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME33_EccImpNazc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME33_EccImpNazc9Column), Me.dt760_285.ME33_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The first ME34 property. All nine, c1 through c9, follow the same pair pattern as ME33.
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc1() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc1Column), Me.dt760_285.ME34_EccImpEstc1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc1Column), Value, Me.dt760_285.ME34_EccImpEstc1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, with bolNegative passed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc1(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc1Column), Me.dt760_285.ME34_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc2(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc2Column), Me.dt760_285.ME34_EccImpEstc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc2Column), Value, Me.dt760_285.ME34_EccImpEstc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc2Column), Me.dt760_285.ME34_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc3(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc3() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc3Column), Me.dt760_285.ME34_EccImpEstc3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc3Column), Value, Me.dt760_285.ME34_EccImpEstc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc3Column), Me.dt760_285.ME34_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc4(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc4() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc4Column), Me.dt760_285.ME34_EccImpEstc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc4Column), Value, Me.dt760_285.ME34_EccImpEstc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc4Column), Me.dt760_285.ME34_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc5(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc5() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc5Column), Me.dt760_285.ME34_EccImpEstc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc5Column), Value, Me.dt760_285.ME34_EccImpEstc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc5Column), Me.dt760_285.ME34_EccImpEstc5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc6(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc6() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc6Column), Me.dt760_285.ME34_EccImpEstc6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc6Column), Value, Me.dt760_285.ME34_EccImpEstc6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc6Column), Me.dt760_285.ME34_EccImpEstc6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc7(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc7() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc7Column), Me.dt760_285.ME34_EccImpEstc7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc7Column), Value, Me.dt760_285.ME34_EccImpEstc7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc7Column), Me.dt760_285.ME34_EccImpEstc7Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME34_EccImpEstc8(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc8() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc8Column), Me.dt760_285.ME34_EccImpEstc8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc8Column), Value, Me.dt760_285.ME34_EccImpEstc8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc8Column), Me.dt760_285.ME34_EccImpEstc8Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The last ME34 property, with the getter equivalent to ME34_EccImpEstc9(False).
        ''' </summary>
        Public Overloads Property ME34_EccImpEstc9() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc9Column), Me.dt760_285.ME34_EccImpEstc9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME34_EccImpEstc9Column), Value, Me.dt760_285.ME34_EccImpEstc9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME34_EccImpEstc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME34_EccImpEstc9Column), Me.dt760_285.ME34_EccImpEstc9Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The ME35 properties start at c2, so code expecting a c1 property finds none. The pair
        ''' pattern is the same as for ME33.
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc2Column), Me.dt760_285.ME35_ImpNazResc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc2Column), Value, Me.dt760_285.ME35_ImpNazResc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, with bolNegative passed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc2Column), Me.dt760_285.ME35_ImpNazResc2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME35_ImpNazResc3(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc3() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc3Column), Me.dt760_285.ME35_ImpNazResc3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc3Column), Value, Me.dt760_285.ME35_ImpNazResc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc3Column), Me.dt760_285.ME35_ImpNazResc3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME35_ImpNazResc4(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc4() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc4Column), Me.dt760_285.ME35_ImpNazResc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc4Column), Value, Me.dt760_285.ME35_ImpNazResc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc4Column), Me.dt760_285.ME35_ImpNazResc4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME35_ImpNazResc5(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc5() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc5Column), Me.dt760_285.ME35_ImpNazResc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc5Column), Value, Me.dt760_285.ME35_ImpNazResc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc5Column), Me.dt760_285.ME35_ImpNazResc5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME35_ImpNazResc6(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc6() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc6Column), Me.dt760_285.ME35_ImpNazResc6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc6Column), Value, Me.dt760_285.ME35_ImpNazResc6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc6Column), Me.dt760_285.ME35_ImpNazResc6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME35_ImpNazResc7(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc7() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc7Column), Me.dt760_285.ME35_ImpNazResc7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc7Column), Value, Me.dt760_285.ME35_ImpNazResc7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc7Column), Me.dt760_285.ME35_ImpNazResc7Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME35_ImpNazResc8(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc8() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc8Column), Me.dt760_285.ME35_ImpNazResc8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc8Column), Value, Me.dt760_285.ME35_ImpNazResc8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc8Column), Me.dt760_285.ME35_ImpNazResc8Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The last ME35 property, with the getter equivalent to ME35_ImpNazResc9(False).
        ''' </summary>
        Public Overloads Property ME35_ImpNazResc9() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc9Column), Me.dt760_285.ME35_ImpNazResc9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME35_ImpNazResc9Column), Value, Me.dt760_285.ME35_ImpNazResc9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME35_ImpNazResc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME35_ImpNazResc9Column), Me.dt760_285.ME35_ImpNazResc9Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The ME36 properties also start at c2 and use the same pair pattern.
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc2() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc2Column), Me.dt760_285.ME36_ImpEstResc2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc2Column), Value, Me.dt760_285.ME36_ImpEstResc2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, with bolNegative passed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc2(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc2Column), Me.dt760_285.ME36_ImpEstResc2Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME36_ImpEstResc3(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc3() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc3Column), Me.dt760_285.ME36_ImpEstResc3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc3Column), Value, Me.dt760_285.ME36_ImpEstResc3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc3(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc3Column), Me.dt760_285.ME36_ImpEstResc3Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME36_ImpEstResc4(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc4() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc4Column), Me.dt760_285.ME36_ImpEstResc4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc4Column), Value, Me.dt760_285.ME36_ImpEstResc4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc4(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc4Column), Me.dt760_285.ME36_ImpEstResc4Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME36_ImpEstResc5(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc5() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc5Column), Me.dt760_285.ME36_ImpEstResc5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc5Column), Value, Me.dt760_285.ME36_ImpEstResc5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc5(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc5Column), Me.dt760_285.ME36_ImpEstResc5Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME36_ImpEstResc6(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc6() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc6Column), Me.dt760_285.ME36_ImpEstResc6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc6Column), Value, Me.dt760_285.ME36_ImpEstResc6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc6(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc6Column), Me.dt760_285.ME36_ImpEstResc6Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME36_ImpEstResc7(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc7() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc7Column), Me.dt760_285.ME36_ImpEstResc7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc7Column), Value, Me.dt760_285.ME36_ImpEstResc7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc7(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc7Column), Me.dt760_285.ME36_ImpEstResc7Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME36_ImpEstResc8(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc8() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc8Column), Me.dt760_285.ME36_ImpEstResc8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc8Column), Value, Me.dt760_285.ME36_ImpEstResc8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc8(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc8Column), Me.dt760_285.ME36_ImpEstResc8Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The last ME36 property, with the getter equivalent to ME36_ImpEstResc9(False).
        ''' </summary>
        Public Overloads Property ME36_ImpEstResc9() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc9Column), Me.dt760_285.ME36_ImpEstResc9Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME36_ImpEstResc9Column), Value, Me.dt760_285.ME36_ImpEstResc9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME36_ImpEstResc9(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME36_ImpEstResc9Column), Me.dt760_285.ME36_ImpEstResc9Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ME37_TotNaz uses the Int64 pair pattern. Nothing in this class computes it from other
        ''' columns, so it holds only what is assigned or loaded.
        ''' </summary>
        Public Overloads Property ME37_TotNaz() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_TotNazColumn), Me.dt760_285.ME37_TotNazColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME37_TotNazColumn), Value, Me.dt760_285.ME37_TotNazColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only, with bolNegative passed to GetFieldlong.
        ''' </summary>
        Public Overloads ReadOnly Property ME37_TotNaz(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_TotNazColumn), Me.dt760_285.ME37_TotNazColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Like ME37_TotNaz, this value is stored as given and never derived here.
        ''' </summary>
        Public Overloads Property ME37_TotEst() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_TotEstColumn), Me.dt760_285.ME37_TotEstColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME37_TotEstColumn), Value, Me.dt760_285.ME37_TotEstColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME37_TotEst(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_TotEstColumn), Me.dt760_285.ME37_TotEstColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The getter is equivalent to ME37_Cred(False).
        ''' </summary>
        Public Overloads Property ME37_Cred() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_CredColumn), Me.dt760_285.ME37_CredColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME37_CredColumn), Value, Me.dt760_285.ME37_CredColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME37_Cred(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_CredColumn), Me.dt760_285.ME37_CredColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Unlike Calc_ME, this Int16 column accepts any value and has no bolNegative overload.
        ''' </summary>
        Public Property ME37_Flag() As System.Int16
            Get
                ' GetFieldShort receives DBNull until a value is stored.
                Return Me.GetFieldShort(Me(Me.dt760_285.ME37_FlagColumn), Me.dt760_285.ME37_FlagColumn.ColumnName)
            End Get
            Set
                ' Example: assigning 7 is stored as given, whereas the same value assigned to
                ' Calc_ME would only show a message.
                Me.SetField(Me(Me.dt760_285.ME37_FlagColumn), Value, Me.dt760_285.ME37_FlagColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The last Int64 pair, with the getter equivalent to ME37_ValRif(False).
        ''' </summary>
        Public Overloads Property ME37_ValRif() As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_ValRifColumn), Me.dt760_285.ME37_ValRifColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_285.ME37_ValRifColumn), Value, Me.dt760_285.ME37_ValRifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only. It passes the caller's flag.
        ''' </summary>
        Public Overloads ReadOnly Property ME37_ValRif(ByVal bolNegative As Boolean) As System.Int64
            Get
                Return Me.GetFieldlong(Me(Me.dt760_285.ME37_ValRifColumn), Me.dt760_285.ME37_ValRifColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The fourth key part, limited to three characters. Changing it on an added row to
        ''' complete another row's key values throws ConstraintException.
        ''' </summary>
        Public Property Sys_NumArc() As System.String
            Get
                Return Me.GetFieldString(Me(Me.dt760_285.Sys_NumArcColumn), Me.dt760_285.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                ' Example: "ABC" can be stored and "ABCD" cannot.
                Me.SetField(Me(Me.dt760_285.Sys_NumArcColumn), Value, Me.dt760_285.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Setting a value here replaces the number assigned by auto-increment. The column is
        ''' non-nullable, so it always holds a number.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                ' GetFieldInt receives the number assigned at row creation, or the value set
                ' through the setter below.
                Return Me.GetFieldInt(Me(Me.dt760_285.Sys_IdentityColumn), Me.dt760_285.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                ' Any Int32 is accepted, including one already used by another row.
                Me.SetField(Me(Me.dt760_285.Sys_IdentityColumn), Value, Me.dt760_285.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Must be assigned before Add_760_285Row. Example: setting row.Sys_NumDic = 7 first lets
        ''' the add pass its null check.
        ''' </summary>
        Public Property Sys_NumDic() As System.Int32
            Get
                ' Reading before any assignment hands DBNull to GetFieldInt.
                Return Me.GetFieldInt(Me(Me.dt760_285.Sys_NumDicColumn), Me.dt760_285.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                ' Once the row is in the table, the column refuses DBNull, so only numbers reach
                ' it.
                Me.SetField(Me(Me.dt760_285.Sys_NumDicColumn), Value, Me.dt760_285.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

#End Region

End Class

#End Region
