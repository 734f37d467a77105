Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Typed data set holding the single table "760_293". Serializable works together with the
''' protected (info, context) constructor so the set can round-trip through serialization.
''' DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<Global.System.Serializable(), Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_293
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the one table. It must be rebound by InitVars whenever the table object
    ''' is replaced (deserialization, Clone). Otherwise the _760_293 property returns a table that
    ''' is no longer in Tables.
    ''' </summary>
    Private dt760_293 As _760_293DataTable

    ''' <summary>
    ''' Builds the schema from code. The deserialization constructor builds it from the payload
    ''' instead.
    ''' </summary>
    Public Sub New()
        ' The base constructor runs before InitClass, so the table is added to a fully built set.
        ' On this path InitClass assigns dt760_293 itself, and the table's own InitClass fills its
        ' column fields. No InitVars call is needed here, unlike the deserialization path and
        ' Clone.
        MyBase.New()
        ' InitClass is the only schema source on this path. The deserialization constructor falls
        ' back to it when the XmlSchema entry holds Nothing, so both paths then give the same
        ' single table, named set and enforced key.
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the payload carries an XmlSchema entry, the schema is
    ''' rebuilt from that entry instead of from InitClass, so the payload's column set wins over the
    ''' one defined in code.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws if the entry is absent. The Else branch below is taken only when the
        ' entry exists but holds Nothing.
        Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        ' In Visual Basic, Is binds tighter than Not, so this test reads as Not (schema Is
        ' Nothing). It is True whenever the entry holds a string, and only then is the schema
        ' rebuilt from the payload.
        If (Not (schema) Is Nothing) Then
            ' A scratch set receives the payload schema first. The table lookup, the set name and
            ' the constraint switch can then be read from it before anything is added to this
            ' instance.
            Dim ds As New System.Data.DataSet()
            ' ReadXmlSchema loads structure only, so ds holds no rows. The Merge below therefore
            ' moves schema alone, and the rows arrive afterwards through GetSerializationData.
            ' Schema text that cannot be parsed makes this call throw, and the constructor fails
            ' with it.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(schema)))
            ' The typed table is added empty before the merge so that Merge fills this instance
            ' rather than adding a plain DataTable under the same name. The name "760_293" must
            ' match the one the table constructor uses.
            If (Not (ds.Tables("760_293")) Is Nothing) Then
                ' This constructor copies only the table name. Columns and constraints arrive
                ' through the Merge below.
                Me.Tables.Add(New _760_293DataTable(ds.Tables("760_293")))
            End If
            ' The set takes the payload's name rather than the one InitClass assigns. A payload
            ' written under another set name keeps that name after deserialization.
            Me.DataSetName = ds.DataSetName
            ' This is applied before the merge, so the merge and the later data load both run
            ' under the payload's setting. That setting need not be the True that InitClass uses.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add creates the columns, and other schema parts, that the empty
            ' typed table lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the merge, because the column fields can only be looked up once the
            ' columns exist.
            Me.InitVars()
        Else
            ' This fallback builds the same schema as the parameterless constructor. InitClass
            ' assigns dt760_293 directly, so no InitVars call is needed on this branch.
            Me.InitClass()
        End If
        ' Loads the serialized data into the tables. It stays last so the schema is already in
        ' place.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and bridator column fields after the table objects have been replaced.
    ''' If no table named "760_293" exists, the field stays Nothing and the table's own InitVars is
    ''' skipped.
    ''' </summary>
    Friend Sub InitVars()
        ' Tables(name) gives Nothing when no table has that name, and CType passes Nothing
        ' through. A table of that name that is not a _760_293DataTable makes the CType throw
        ' instead.
        dt760_293 = CType(Me.Tables("760_293"), _760_293DataTable)
        If ((dt760_293 Is Nothing) = False) Then
            ' This rebinds every column field from the table's current Columns. Clone and the
            ' deserialization constructor both depend on this call before the typed column
            ' accessors and row properties can work.
            dt760_293.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True means the five-column primary key and the non-null columns are
    ''' checked on every row add and change.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName is, for example, the root element name when the set is written as XML. The
        ' deserialization constructor replaces it with the name carried by the payload.
        Me.DataSetName = "ds760_293"
        Me.EnforceConstraints = True
        ' The table constructor already adds all 63 columns and the key constraint, so the table
        ' is complete before it joins the set.
        dt760_293 = New _760_293DataTable
        ' After this add, Tables("760_293") returns the same object as dt760_293. That is the
        ' state InitVars restores on the deserialization and Clone paths.
        Me.Tables.Add(dt760_293)

    End Sub

    ''' <summary>
    ''' Tables and Relations are reported as not needing serialization of their own. The
    ''' deserialization constructor rebuilds them from the XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' This returns False for the same reason as ShouldSerializeTables. InitClass adds no
    ''' relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type only, so a subclass of objtype does not match. Returns
    ''' Nothing when no table matches. A matching table that does not derive from DataTableBase
    ''' makes the CType throw.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim tab As System.Data.DataTable
        ' Tables are visited in collection order and the first exact type match is returned. If
        ' two tables share a type, the later one is never reached through this method.
        For Each tab In Me.Tables
            ' Object.Equals compares the two Type objects, and Nothing never equals a real type,
            ' so objtype Nothing always ends in Nothing. Example: GetType(_760_293DataTable) finds
            ' the table, while GetType(DataTable) does not, because the table's runtime type is
            ' the derived one.
            If Object.Equals(tab.GetType(), objtype) Then
                Return CType(tab, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        ' This is reached for an empty Tables collection, for objtype Nothing, or when no table
        ' has exactly the requested runtime type.
        Return Nothing
    End Function

    ''' <summary>
    ''' Can be Nothing after deserialization when the schema held no "760_293" table.
    ''' </summary>
    Public ReadOnly Property _760_293() As _760_293DataTable
        Get
            ' The getter returns the cached field and does no lookup, so it shows whatever
            ' InitClass or InitVars last assigned.
            Return dt760_293
        End Get
    End Property


    ''' <summary>
    ''' Copies the schema and constraints without rows. The clone's tables are new objects, so the
    ''' cached field has to be rebound.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        ' DataSet.Clone creates an instance of the runtime type, so this cast to ds760_293 holds
        ' for this class and for any subclass of it.
        Dim cln As ds760_293 = CType(MyBase.Clone, ds760_293)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table whose primary key is ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc
    ''' and Sys_Identity. Column objects are cached in fields and exposed through the ...Column
    ''' properties.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_293DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field mirrors one column. InitClass creates it and InitVars looks it up again by
        ''' name, so a rename must be made in both places and in the matching row property.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn

        ''' <summary>
        ''' String column limited to 6 characters. In a table built by InitClass it is ordinal 1,
        ''' right after FLAG.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn

        ''' <summary>
        ''' String column limited to 4 characters, ordinal 2 when built by InitClass.
        ''' </summary>
        Private dcOraVar As System.Data.DataColumn

        ''' <summary>
        ''' Second one-character string column, with the same limit as FLAG.
        ''' </summary>
        Private dcFlagEdit As System.Data.DataColumn

        ''' <summary>
        ''' First column of the five-column key and limited to 4 characters. The constraint lists it
        ''' first, and FindByKey takes its value first.
        ''' </summary>
        Private dcChiavePadreDic As System.Data.DataColumn

        ''' <summary>
        ''' Second key column, limited to 3 characters, and second in FindByKey's argument order.
        ''' </summary>
        Private dcChiavePadreCustom As System.Data.DataColumn

        ''' <summary>
        ''' Third key column, limited to 3 characters. It is the last of the three key columns that
        ''' carry the "PK" extended property.
        ''' </summary>
        Private dcChiaveCustom As System.Data.DataColumn

        ''' <summary>
        ''' Short column. Its row setter stores only 0 or 1.
        ''' </summary>
        Private dcCalcolo As System.Data.DataColumn

        Private dcCodReg As System.Data.DataColumn

        Private dcRegione As System.Data.DataColumn

        ''' <summary>
        ''' Short column with the same 0-or-1 rule in its row setter as Calcolo.
        ''' </summary>
        Private dcTipoImpon As System.Data.DataColumn

        ''' <summary>
        ''' First of the Long amount columns. Values are whole numbers within the 64-bit range.
        ''' </summary>
        Private dcValProd As System.Data.DataColumn

        Private dcDedRegio As System.Data.DataColumn

        ''' <summary>
        ''' Short column whose row setter accepts any value, unlike the checked Short columns around
        ''' it.
        ''' </summary>
        Private dcBaseImpon As System.Data.DataColumn

        Private dcImpBaseImpon As System.Data.DataColumn

        ''' <summary>
        ''' Short column whose row setter accepts only 0 or 2, which differs from the other checked
        ''' columns.
        ''' </summary>
        Private dcCalcCodAliquota As System.Data.DataColumn

        Private dcStampaXX As System.Data.DataColumn

        ''' <summary>
        ''' Short column with no allowed-value check in its row setter.
        ''' </summary>
        Private dcAliManuale As System.Data.DataColumn

        ''' <summary>
        ''' The table's only Decimal column, read through GetFieldDec rather than GetFieldlong.
        ''' </summary>
        Private dcAliquota As System.Data.DataColumn

        Private dcAgevTerr As System.Data.DataColumn

        ''' <summary>
        ''' String column limited to 5 characters, the only five-character limit in the table.
        ''' </summary>
        Private dcCodAtt As System.Data.DataColumn

        ''' <summary>
        ''' First of five code-and-amount pairs, CodDed1 to CodDed5 with ImpCodDed1 to ImpCodDed5,
        ''' all built the same way in InitClass.
        ''' </summary>
        Private dcCodDed1 As System.Data.DataColumn

        Private dcImpCodDed1 As System.Data.DataColumn

        Private dcCodDed2 As System.Data.DataColumn

        Private dcImpCodDed2 As System.Data.DataColumn

        Private dcCodDed3 As System.Data.DataColumn

        Private dcImpCodDed3 As System.Data.DataColumn

        Private dcCodDed4 As System.Data.DataColumn

        Private dcImpCodDed4 As System.Data.DataColumn

        Private dcCodDed5 As System.Data.DataColumn

        Private dcImpCodDed5 As System.Data.DataColumn

        ''' <summary>
        ''' Long amount column that stands alone between the CodDed and CodDet pairs.
        ''' </summary>
        Private dcImpLorda As System.Data.DataColumn

        ''' <summary>
        ''' First of the five CodDet code-and-amount pairs, each code limited to 6 characters.
        ''' </summary>
        Private dcCodDet1 As System.Data.DataColumn

        Private dcImpCodDet1 As System.Data.DataColumn

        Private dcCodDet2 As System.Data.DataColumn

        Private dcImpCodDet2 As System.Data.DataColumn

        Private dcCodDet3 As System.Data.DataColumn

        Private dcImpCodDet3 As System.Data.DataColumn

        Private dcCodDet4 As System.Data.DataColumn

        Private dcImpCodDet4 As System.Data.DataColumn

        Private dcCodDet5 As System.Data.DataColumn

        Private dcImpCodDet5 As System.Data.DataColumn

        ''' <summary>
        ''' Long amount column that follows the fifth CodDet pair, with no code column beside it.
        ''' </summary>
        Private dcDedReg As System.Data.DataColumn

        ''' <summary>
        ''' First of the five CodCred code-and-amount pairs, laid out the same way as the CodDed and
        ''' CodDet pairs.
        ''' </summary>
        Private dcCodCred1 As System.Data.DataColumn

        Private dcImpCodCred1 As System.Data.DataColumn

        Private dcCodCred2 As System.Data.DataColumn

        Private dcImpCodCred2 As System.Data.DataColumn

        Private dcCodCred3 As System.Data.DataColumn

        Private dcImpCodCred3 As System.Data.DataColumn

        Private dcCodCred4 As System.Data.DataColumn

        Private dcImpCodCred4 As System.Data.DataColumn

        Private dcCodCred5 As System.Data.DataColumn

        Private dcImpCodCred5 As System.Data.DataColumn

        ''' <summary>
        ''' Long amount column after the fifth CodCred pair, again without a code column.
        ''' </summary>
        Private dcCredReg As System.Data.DataColumn

        Private dcImpNetta As System.Data.DataColumn

        Private dcImpCampione As System.Data.DataColumn

        ''' <summary>
        ''' String column limited to 6 characters, the only code column among the trailing amounts.
        ''' </summary>
        Private dcCodDisp As System.Data.DataColumn

        Private dcAbbattimento_CI As System.Data.DataColumn

        Private dcCredErog As System.Data.DataColumn

        Private dcCredErogdiCui As System.Data.DataColumn

        ''' <summary>
        ''' Fourth key column, limited to 3 characters. It carries no "PK" extended property even
        ''' though it is in the key.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn

        ''' <summary>
        ''' Fifth and last key column. It is an Integer filled by auto-increment and is not
        ''' nullable.
        ''' </summary>
        Private dcSys_Identity As System.Data.DataColumn

        ''' <summary>
        ''' Required Integer outside the key. A row cannot be added while it is DBNull and
        ''' constraints are enforced.
        ''' </summary>
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Constructor for a new table. It builds every column and the key in code.
        ''' </summary>
        Friend Sub New()
            ' The name "760_293" is the one ds760_293 looks tables up by.
            MyBase.New("760_293")
            ' InitClass runs before the five base settings below, so building the columns and the
            ' key does not depend on them.
            InitClass()
            ' The same settings are repeated in the other constructor. Keep both in step, since
            ' deserialized tables take that path.
            NomeDatabase = "BNSTUDIO-2023"
            ' This is a base-class setting with the same value as in the deserialization
            ' constructor.
            YearForDbUnico = "2023"
            ' This is a base-class setting with the same value as in the deserialization
            ' constructor.
            Schema = ""
            ' This is set to 0 in both constructors.
            OrdineAggiornamento = 0
            ' This is set to the same string in both constructors.
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Used during deserialization. It takes only the name from table: no columns, no key. The
        ''' caller must merge the schema in and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Only TableName is read from table. Passing Nothing throws here, before any of the
            ' settings below is made.
            MyBase.New(table.TableName)
            ' These five settings are made while the table still has no columns. They do not
            ' depend on the schema that the Merge brings in later.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A column absent from the schema leaves bridator field Nothing,
        ''' and any row property using that column then fails on access rather than here.
        ''' </summary>
        Friend Sub InitVars()
            ' The lookup is by name, not by position. A deserialized table whose columns come in
            ' another order still binds each field to the right column.
            dcFLAG = Me.Columns("FLAG")

            dcDatVar = Me.Columns("DatVar")

            dcOraVar = Me.Columns("OraVar")

            dcFlagEdit = Me.Columns("FlagEdit")

            ' Key columns are rebound like any other. InitVars never recreates the key constraint,
            ' so after deserialization the key is whatever the merged schema defined.
            dcChiavePadreDic = Me.Columns("ChiavePadreDic")

            dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")

            dcChiaveCustom = Me.Columns("ChiaveCustom")

            dcCalcolo = Me.Columns("Calcolo")

            dcCodReg = Me.Columns("CodReg")

            dcRegione = Me.Columns("Regione")

            dcTipoImpon = Me.Columns("TipoImpon")

            dcValProd = Me.Columns("ValProd")

            dcDedRegio = Me.Columns("DedRegio")

            dcBaseImpon = Me.Columns("BaseImpon")

            dcImpBaseImpon = Me.Columns("ImpBaseImpon")

            dcCalcCodAliquota = Me.Columns("CalcCodAliquota")

            dcStampaXX = Me.Columns("StampaXX")

            dcAliManuale = Me.Columns("AliManuale")

            dcAliquota = Me.Columns("Aliquota")

            dcAgevTerr = Me.Columns("AgevTerr")

            dcCodAtt = Me.Columns("CodAtt")

            dcCodDed1 = Me.Columns("CodDed1")

            dcImpCodDed1 = Me.Columns("ImpCodDed1")

            dcCodDed2 = Me.Columns("CodDed2")

            dcImpCodDed2 = Me.Columns("ImpCodDed2")

            dcCodDed3 = Me.Columns("CodDed3")

            dcImpCodDed3 = Me.Columns("ImpCodDed3")

            dcCodDed4 = Me.Columns("CodDed4")

            dcImpCodDed4 = Me.Columns("ImpCodDed4")

            dcCodDed5 = Me.Columns("CodDed5")

            dcImpCodDed5 = Me.Columns("ImpCodDed5")

            dcImpLorda = Me.Columns("ImpLorda")

            dcCodDet1 = Me.Columns("CodDet1")

            dcImpCodDet1 = Me.Columns("ImpCodDet1")

            dcCodDet2 = Me.Columns("CodDet2")

            dcImpCodDet2 = Me.Columns("ImpCodDet2")

            dcCodDet3 = Me.Columns("CodDet3")

            dcImpCodDet3 = Me.Columns("ImpCodDet3")

            dcCodDet4 = Me.Columns("CodDet4")

            dcImpCodDet4 = Me.Columns("ImpCodDet4")

            dcCodDet5 = Me.Columns("CodDet5")

            dcImpCodDet5 = Me.Columns("ImpCodDet5")

            dcDedReg = Me.Columns("DedReg")

            dcCodCred1 = Me.Columns("CodCred1")

            dcImpCodCred1 = Me.Columns("ImpCodCred1")

            dcCodCred2 = Me.Columns("CodCred2")

            dcImpCodCred2 = Me.Columns("ImpCodCred2")

            dcCodCred3 = Me.Columns("CodCred3")

            dcImpCodCred3 = Me.Columns("ImpCodCred3")

            dcCodCred4 = Me.Columns("CodCred4")

            dcImpCodCred4 = Me.Columns("ImpCodCred4")

            dcCodCred5 = Me.Columns("CodCred5")

            dcImpCodCred5 = Me.Columns("ImpCodCred5")

            dcCredReg = Me.Columns("CredReg")

            dcImpNetta = Me.Columns("ImpNetta")

            dcImpCampione = Me.Columns("ImpCampione")

            dcCodDisp = Me.Columns("CodDisp")

            dcAbbattimento_CI = Me.Columns("Abbattimento_CI")

            dcCredErog = Me.Columns("CredErog")

            dcCredErogdiCui = Me.Columns("CredErogdiCui")

            ' This rebinds the fourth key column by name. It stays Nothing if the payload schema
            ' lacks it.
            dcSys_NumArc = Me.Columns("Sys_NumArc")

            ' Only the field is rebound. The AutoIncrement settings of a deserialized Sys_Identity
            ' are whatever the schema carried, because none are reapplied here.
            dcSys_Identity = Me.Columns("Sys_Identity")

            ' This is the last lookup. Afterwards each field refers to a column of this table or
            ' is Nothing, and nothing reports which fields ended up Nothing.
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Columns are added in this order, which fixes their ordinal positions. The unique
        ''' constraint at the end needs all bridator columns to be added first.
        ''' </summary>
        Private Sub InitClass()
            ' An Expression of Nothing makes a stored rather than computed column.
            ' MappingType.Element writes the column as a child element when the table is written
            ' as XML.
            dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' On string columns MaxLength is enforced on write: assigning a longer string throws.
            ' Here FLAG holds at most one character.
            dcFLAG.MaxLength = 1
            ' FLAG is the first column added, so it is ordinal 0 in a table built here.
            ' Sys_NumDic, added last, is ordinal 62.
            Me.Columns.Add(dcFLAG)

            ' Strings of up to 6 characters are accepted. A 7-character value is refused by the
            ' column.
            dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)

            ' Strings of up to 4 characters are accepted, the same limit as ChiavePadreDic.
            dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)

            ' This is the second one-character column, built exactly like FLAG.
            dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)

            ' No AllowDBNull is set here. Joining the primary key at the end of InitClass is what
            ' makes this column non-nullable.
            dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' "PK" is only an extended property for other code to read. The actual primary key is
            ' the constraint at the end, which also includes Sys_NumArc and Sys_Identity.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            ' This is ordinal 4 in a table built here and the first column of the key.
            Me.Columns.Add(dcChiavePadreDic)

            dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            ' Same marker as ChiavePadreDic. Sys_NumArc and Sys_Identity are in the real key
            ' without it, so code that reads the marker sees only three of the five key columns.
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadreCustom)

            dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)

            ' Short column. The row setter accepts only 0 or 1.
            dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            ' No DefaultValue is set, so a new row holds DBNull here until a value is written. The
            ' same holds for every later column except Sys_Identity, which auto-increment fills.
            Me.Columns.Add(dcCalcolo)

            dcCodReg = New System.Data.DataColumn("CodReg", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At most 2 characters.
            dcCodReg.MaxLength = 2
            Me.Columns.Add(dcCodReg)

            dcRegione = New System.Data.DataColumn("Regione", GetType(String), Nothing, System.Data.MappingType.Element)
            ' The limit of 25 characters is the widest string limit in this table.
            dcRegione.MaxLength = 25
            Me.Columns.Add(dcRegione)

            ' The row setter accepts only 0 or 1.
            dcTipoImpon = New System.Data.DataColumn("TipoImpon", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcTipoImpon)

            ' Amounts are held as Long values. Aliquota is the only Decimal column in the table.
            dcValProd = New System.Data.DataColumn("ValProd", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' Long is a 64-bit integer, so amounts can reach about 9.2 times 10 to the 18 in
            ' either direction. Fractions cannot be stored in these columns.
            Me.Columns.Add(dcValProd)

            dcDedRegio = New System.Data.DataColumn("DedRegio", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedRegio)

            ' No allowed-value check in the row setter, unlike TipoImpon.
            dcBaseImpon = New System.Data.DataColumn("BaseImpon", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcBaseImpon)

            dcImpBaseImpon = New System.Data.DataColumn("ImpBaseImpon", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' This Long sits next to the BaseImpon Short, but no constraint links the two.
            Me.Columns.Add(dcImpBaseImpon)

            ' The row setter accepts only 0 or 2.
            dcCalcCodAliquota = New System.Data.DataColumn("CalcCodAliquota", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcCodAliquota)

            ' The row setter accepts only 0 or 1.
            dcStampaXX = New System.Data.DataColumn("StampaXX", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcStampaXX)

            ' No allowed-value check in the row setter.
            dcAliManuale = New System.Data.DataColumn("AliManuale", GetType(Short), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliManuale)

            ' Decimal, so fractional rates are kept without rounding.
            dcAliquota = New System.Data.DataColumn("Aliquota", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAliquota)

            dcAgevTerr = New System.Data.DataColumn("AgevTerr", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At most 6 characters, the same limit as the code columns that follow.
            dcAgevTerr.MaxLength = 6
            Me.Columns.Add(dcAgevTerr)

            dcCodAtt = New System.Data.DataColumn("CodAtt", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At most 5 characters. No other column in the table has this limit.
            dcCodAtt.MaxLength = 5
            Me.Columns.Add(dcCodAtt)

            ' All deduction, detraction and credit codes, and CodDisp, take at most 6 characters.
            ' Each code column sits next to bridator Long amount column.
            dcCodDed1 = New System.Data.DataColumn("CodDed1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDed1.MaxLength = 6
            Me.Columns.Add(dcCodDed1)

            dcImpCodDed1 = New System.Data.DataColumn("ImpCodDed1", GetType(Long), Nothing, System.Data.MappingType.Element)
            ' This amount is paired with CodDed1 only by position. No constraint ties the two, so
            ' either can be filled or left DBNull without the other.
            Me.Columns.Add(dcImpCodDed1)

            dcCodDed2 = New System.Data.DataColumn("CodDed2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDed2.MaxLength = 6
            Me.Columns.Add(dcCodDed2)

            dcImpCodDed2 = New System.Data.DataColumn("ImpCodDed2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDed2)

            dcCodDed3 = New System.Data.DataColumn("CodDed3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDed3.MaxLength = 6
            Me.Columns.Add(dcCodDed3)

            dcImpCodDed3 = New System.Data.DataColumn("ImpCodDed3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDed3)

            dcCodDed4 = New System.Data.DataColumn("CodDed4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDed4.MaxLength = 6
            Me.Columns.Add(dcCodDed4)

            dcImpCodDed4 = New System.Data.DataColumn("ImpCodDed4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDed4)

            dcCodDed5 = New System.Data.DataColumn("CodDed5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDed5.MaxLength = 6
            Me.Columns.Add(dcCodDed5)

            dcImpCodDed5 = New System.Data.DataColumn("ImpCodDed5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDed5)

            ' This Long amount has no code column beside it, unlike the pairs on either side.
            dcImpLorda = New System.Data.DataColumn("ImpLorda", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpLorda)

            dcCodDet1 = New System.Data.DataColumn("CodDet1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDet1.MaxLength = 6
            Me.Columns.Add(dcCodDet1)

            dcImpCodDet1 = New System.Data.DataColumn("ImpCodDet1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDet1)

            dcCodDet2 = New System.Data.DataColumn("CodDet2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDet2.MaxLength = 6
            Me.Columns.Add(dcCodDet2)

            dcImpCodDet2 = New System.Data.DataColumn("ImpCodDet2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDet2)

            dcCodDet3 = New System.Data.DataColumn("CodDet3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDet3.MaxLength = 6
            Me.Columns.Add(dcCodDet3)

            dcImpCodDet3 = New System.Data.DataColumn("ImpCodDet3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDet3)

            dcCodDet4 = New System.Data.DataColumn("CodDet4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDet4.MaxLength = 6
            Me.Columns.Add(dcCodDet4)

            dcImpCodDet4 = New System.Data.DataColumn("ImpCodDet4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDet4)

            dcCodDet5 = New System.Data.DataColumn("CodDet5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDet5.MaxLength = 6
            Me.Columns.Add(dcCodDet5)

            dcImpCodDet5 = New System.Data.DataColumn("ImpCodDet5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodDet5)

            ' This Long amount closes the CodDet group and, like ImpLorda, has no code column
            ' beside it.
            dcDedReg = New System.Data.DataColumn("DedReg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcDedReg)

            dcCodCred1 = New System.Data.DataColumn("CodCred1", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred1.MaxLength = 6
            Me.Columns.Add(dcCodCred1)

            dcImpCodCred1 = New System.Data.DataColumn("ImpCodCred1", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodCred1)

            dcCodCred2 = New System.Data.DataColumn("CodCred2", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred2.MaxLength = 6
            Me.Columns.Add(dcCodCred2)

            dcImpCodCred2 = New System.Data.DataColumn("ImpCodCred2", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodCred2)

            dcCodCred3 = New System.Data.DataColumn("CodCred3", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred3.MaxLength = 6
            Me.Columns.Add(dcCodCred3)

            dcImpCodCred3 = New System.Data.DataColumn("ImpCodCred3", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodCred3)

            dcCodCred4 = New System.Data.DataColumn("CodCred4", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred4.MaxLength = 6
            Me.Columns.Add(dcCodCred4)

            dcImpCodCred4 = New System.Data.DataColumn("ImpCodCred4", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodCred4)

            dcCodCred5 = New System.Data.DataColumn("CodCred5", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodCred5.MaxLength = 6
            Me.Columns.Add(dcCodCred5)

            dcImpCodCred5 = New System.Data.DataColumn("ImpCodCred5", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCodCred5)

            ' This Long amount follows the fifth CodCred pair. The remaining columns up to
            ' Sys_NumArc are unpaired Long amounts, except CodDisp.
            dcCredReg = New System.Data.DataColumn("CredReg", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredReg)

            dcImpNetta = New System.Data.DataColumn("ImpNetta", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpNetta)

            dcImpCampione = New System.Data.DataColumn("ImpCampione", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcImpCampione)

            dcCodDisp = New System.Data.DataColumn("CodDisp", GetType(String), Nothing, System.Data.MappingType.Element)
            dcCodDisp.MaxLength = 6
            Me.Columns.Add(dcCodDisp)

            dcAbbattimento_CI = New System.Data.DataColumn("Abbattimento_CI", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcAbbattimento_CI)

            dcCredErog = New System.Data.DataColumn("CredErog", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredErog)

            dcCredErogdiCui = New System.Data.DataColumn("CredErogdiCui", GetType(Long), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCredErogdiCui)

            dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            ' At most 3 characters. Because the column is part of the key, it cannot be DBNull
            ' once the row is added.
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)

            ' Not nullable and auto-numbered per table instance from 1 in steps of 1. For example,
            ' three rows added to an empty table receive 1, 2 and 3. It is the last part of the
            ' primary key.
            dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement applies when a row is created in this table. A value written through
            ' the Sys_Identity row property replaces the generated one.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)

            dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Not nullable and without a default. A row must get a value before it is added, or
            ' the add fails while constraints are enforced.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)

            ' The True argument makes these five columns the table's PrimaryKey. As a result, none
            ' of them may be null once a row is in the table, two rows with the same five values
            ' are rejected, and Rows.Find in FindByKey works only because of it.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_293", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' Column accessors used by the row properties. Each returns Nothing if InitVars found no
        ''' column of that name.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' The accessor returns the field and never looks the column up. After a schema
                ' change it stays stale until InitVars runs.
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                ' Each row property reads its column accessor twice per call, once for the value
                ' and once for the column name. A Nothing field therefore fails on the first read.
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

        Public ReadOnly Property ChiavePadreDicColumn() As System.Data.DataColumn
            Get
                ' This column is read by the ChiavePadreDic row property on every get and set.
                ' FindByKey does not use it and goes through Rows.Find instead.
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As System.Data.DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property CodRegColumn() As System.Data.DataColumn
            Get
                Return dcCodReg
            End Get
        End Property

        Public ReadOnly Property RegioneColumn() As System.Data.DataColumn
            Get
                Return dcRegione
            End Get
        End Property

        Public ReadOnly Property TipoImponColumn() As System.Data.DataColumn
            Get
                Return dcTipoImpon
            End Get
        End Property

        Public ReadOnly Property ValProdColumn() As System.Data.DataColumn
            Get
                Return dcValProd
            End Get
        End Property

        Public ReadOnly Property DedRegioColumn() As System.Data.DataColumn
            Get
                Return dcDedRegio
            End Get
        End Property

        Public ReadOnly Property BaseImponColumn() As System.Data.DataColumn
            Get
                Return dcBaseImpon
            End Get
        End Property

        Public ReadOnly Property ImpBaseImponColumn() As System.Data.DataColumn
            Get
                Return dcImpBaseImpon
            End Get
        End Property

        Public ReadOnly Property CalcCodAliquotaColumn() As System.Data.DataColumn
            Get
                Return dcCalcCodAliquota
            End Get
        End Property

        Public ReadOnly Property StampaXXColumn() As System.Data.DataColumn
            Get
                Return dcStampaXX
            End Get
        End Property

        Public ReadOnly Property AliManualeColumn() As System.Data.DataColumn
            Get
                Return dcAliManuale
            End Get
        End Property

        Public ReadOnly Property AliquotaColumn() As System.Data.DataColumn
            Get
                Return dcAliquota
            End Get
        End Property

        Public ReadOnly Property AgevTerrColumn() As System.Data.DataColumn
            Get
                Return dcAgevTerr
            End Get
        End Property

        Public ReadOnly Property CodAttColumn() As System.Data.DataColumn
            Get
                Return dcCodAtt
            End Get
        End Property

        Public ReadOnly Property CodDed1Column() As System.Data.DataColumn
            Get
                Return dcCodDed1
            End Get
        End Property

        Public ReadOnly Property ImpCodDed1Column() As System.Data.DataColumn
            Get
                Return dcImpCodDed1
            End Get
        End Property

        Public ReadOnly Property CodDed2Column() As System.Data.DataColumn
            Get
                Return dcCodDed2
            End Get
        End Property

        Public ReadOnly Property ImpCodDed2Column() As System.Data.DataColumn
            Get
                Return dcImpCodDed2
            End Get
        End Property

        Public ReadOnly Property CodDed3Column() As System.Data.DataColumn
            Get
                Return dcCodDed3
            End Get
        End Property

        Public ReadOnly Property ImpCodDed3Column() As System.Data.DataColumn
            Get
                Return dcImpCodDed3
            End Get
        End Property

        Public ReadOnly Property CodDed4Column() As System.Data.DataColumn
            Get
                Return dcCodDed4
            End Get
        End Property

        Public ReadOnly Property ImpCodDed4Column() As System.Data.DataColumn
            Get
                Return dcImpCodDed4
            End Get
        End Property

        Public ReadOnly Property CodDed5Column() As System.Data.DataColumn
            Get
                Return dcCodDed5
            End Get
        End Property

        Public ReadOnly Property ImpCodDed5Column() As System.Data.DataColumn
            Get
                Return dcImpCodDed5
            End Get
        End Property

        Public ReadOnly Property ImpLordaColumn() As System.Data.DataColumn
            Get
                Return dcImpLorda
            End Get
        End Property

        Public ReadOnly Property CodDet1Column() As System.Data.DataColumn
            Get
                Return dcCodDet1
            End Get
        End Property

        Public ReadOnly Property ImpCodDet1Column() As System.Data.DataColumn
            Get
                Return dcImpCodDet1
            End Get
        End Property

        Public ReadOnly Property CodDet2Column() As System.Data.DataColumn
            Get
                Return dcCodDet2
            End Get
        End Property

        Public ReadOnly Property ImpCodDet2Column() As System.Data.DataColumn
            Get
                Return dcImpCodDet2
            End Get
        End Property

        Public ReadOnly Property CodDet3Column() As System.Data.DataColumn
            Get
                Return dcCodDet3
            End Get
        End Property

        Public ReadOnly Property ImpCodDet3Column() As System.Data.DataColumn
            Get
                Return dcImpCodDet3
            End Get
        End Property

        Public ReadOnly Property CodDet4Column() As System.Data.DataColumn
            Get
                Return dcCodDet4
            End Get
        End Property

        Public ReadOnly Property ImpCodDet4Column() As System.Data.DataColumn
            Get
                Return dcImpCodDet4
            End Get
        End Property

        Public ReadOnly Property CodDet5Column() As System.Data.DataColumn
            Get
                Return dcCodDet5
            End Get
        End Property

        Public ReadOnly Property ImpCodDet5Column() As System.Data.DataColumn
            Get
                Return dcImpCodDet5
            End Get
        End Property

        Public ReadOnly Property DedRegColumn() As System.Data.DataColumn
            Get
                Return dcDedReg
            End Get
        End Property

        Public ReadOnly Property CodCred1Column() As System.Data.DataColumn
            Get
                Return dcCodCred1
            End Get
        End Property

        Public ReadOnly Property ImpCodCred1Column() As System.Data.DataColumn
            Get
                Return dcImpCodCred1
            End Get
        End Property

        Public ReadOnly Property CodCred2Column() As System.Data.DataColumn
            Get
                Return dcCodCred2
            End Get
        End Property

        Public ReadOnly Property ImpCodCred2Column() As System.Data.DataColumn
            Get
                Return dcImpCodCred2
            End Get
        End Property

        Public ReadOnly Property CodCred3Column() As System.Data.DataColumn
            Get
                Return dcCodCred3
            End Get
        End Property

        Public ReadOnly Property ImpCodCred3Column() As System.Data.DataColumn
            Get
                Return dcImpCodCred3
            End Get
        End Property

        Public ReadOnly Property CodCred4Column() As System.Data.DataColumn
            Get
                Return dcCodCred4
            End Get
        End Property

        Public ReadOnly Property ImpCodCred4Column() As System.Data.DataColumn
            Get
                Return dcImpCodCred4
            End Get
        End Property

        Public ReadOnly Property CodCred5Column() As System.Data.DataColumn
            Get
                Return dcCodCred5
            End Get
        End Property

        Public ReadOnly Property ImpCodCred5Column() As System.Data.DataColumn
            Get
                Return dcImpCodCred5
            End Get
        End Property

        Public ReadOnly Property CredRegColumn() As System.Data.DataColumn
            Get
                Return dcCredReg
            End Get
        End Property

        Public ReadOnly Property ImpNettaColumn() As System.Data.DataColumn
            Get
                Return dcImpNetta
            End Get
        End Property

        Public ReadOnly Property ImpCampioneColumn() As System.Data.DataColumn
            Get
                Return dcImpCampione
            End Get
        End Property

        Public ReadOnly Property CodDispColumn() As System.Data.DataColumn
            Get
                Return dcCodDisp
            End Get
        End Property

        Public ReadOnly Property Abbattimento_CIColumn() As System.Data.DataColumn
            Get
                Return dcAbbattimento_CI
            End Get
        End Property

        Public ReadOnly Property CredErogColumn() As System.Data.DataColumn
            Get
                Return dcCredErog
            End Get
        End Property

        Public ReadOnly Property CredErogdiCuiColumn() As System.Data.DataColumn
            Get
                Return dcCredErogdiCui
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                ' This column is read by the Sys_Identity row property. The key constraint holds
                ' its own reference to the column and does not read this accessor.
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                ' This is the last accessor. Like the others, it returns Nothing when the
                ' deserialized schema has no Sys_NumDic column.
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws for an index outside 0 to Count - 1. A row marked deleted is still returned.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_293Row
            Get
                Return CType(Me.Rows(index), _760_293Row)
            End Get
        End Property

        ''' <summary>
        ''' Copies the schema and constraints without rows. The clone's columns are new objects, so
        ''' the cached column fields must be rebound.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            ' DataTable.Clone returns a table that belongs to no DataSet. Only this table's
            ' InitVars, not the set's, rebinds the copy.
            Dim cln As _760_293DataTable = CType(MyBase.Clone, _760_293DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached. It is not in Rows and not checked against the key until
        ''' Add_760_293Row is called.
        ''' </summary>
        Public Function New_760_293Row() As _760_293Row
            ' NewRow builds the row through NewRowFromBuilder and takes the next Sys_Identity
            ' number right away. A row created here and never added leaves a gap, for example 1,
            ' 2, then 4.
            Return CType(Me.NewRow, _760_293Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it deleted. No Deleted state is
        ''' left for a later update to act on.
        ''' </summary>
        Public Sub Remove_760_293Row(ByVal row As _760_293Row)
            ' Rows.Remove throws when the row is not in this table's Rows collection.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Fails if the row belongs to another table or is already in this one, duplicates the
        ''' primary key, or leaves a non-nullable column such as Sys_NumDic empty.
        ''' </summary>
        Public Sub Add_760_293Row(ByVal row As _760_293Row)
            ' The checks happen here, not when fields are set. A detached row can hold duplicate
            ' or missing key values until this call.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates every row as DataRow, including rows marked deleted. Each item can be cast to
        ''' _760_293Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' This lets For Each run directly over the table, returning rows in the collection's
            ' order.
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Makes NewRow and loaded rows come out as _760_293Row. Without this override, the casts
        ''' in New_760_293Row and Item would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_293Row(builder)
        End Function

        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            ' The name and the type returned must stay in step with NewRowFromBuilder's return
            ' type.
            Return GetType(_760_293Row)
        End Function

        ''' <summary>
        ''' The values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. Returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_293Row
            ' Rows.Find searches the table's PrimaryKey and throws MissingPrimaryKeyException if
            ' the table has none, as after a deserialized schema without a key. String parts
            ' compare under the CaseSensitive setting, which this class never sets. Example:
            ' FindByKey("A", "B", "C", "D", 7) returns the row with exactly those five values, or
            ' Nothing.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_293Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row. Every property reads and writes through the base-class helpers, passing the
    ''' column and bridator name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_293Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Cached once at construction. A row stays bound to the table that created it.
        ''' </summary>
        Private dt760_293 As _760_293DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The CType throws if the builder belongs to a table of another type. In the shown
            ' code, rows are built only through NewRowFromBuilder, whose table is a
            ' _760_293DataTable.
            dt760_293 = CType(Me.Table, _760_293DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Every getter reads the current value through Me(column), which throws for a row
                ' in Deleted state. Any handling of DBNull is left to the base helper, which also
                ' receives the column name.
                Return MyBase.GetFieldString(Me(dt760_293.FLAGColumn), dt760_293.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every setter passes the new value and the column name to SetField. The property
                ' does no length or null check itself, so the one-character limit rests with the
                ' column.
                MyBase.SetField(Me(dt760_293.FLAGColumn), value, dt760_293.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                ' The getter also works on a detached row from New_760_293Row, so values can be
                ' read and written before Add_760_293Row.
                Return MyBase.GetFieldString(Me(dt760_293.DatVarColumn), dt760_293.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing to a row that is already in the table changes its RowState from
                ' Unchanged to Modified. Within BeginEdit, the change waits until EndEdit.
                MyBase.SetField(Me(dt760_293.DatVarColumn), value, dt760_293.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                ' The getter follows the same pattern as FLAG, through GetFieldString with the
                ' value and the name.
                Return MyBase.GetFieldString(Me(dt760_293.OraVarColumn), dt760_293.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.OraVarColumn), value, dt760_293.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                ' This reads the second one-character column, in the same way as FLAG.
                Return MyBase.GetFieldString(Me(dt760_293.FlagEditColumn), dt760_293.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.FlagEditColumn), value, dt760_293.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. At most 4 characters, and it cannot be null once the row is in
        ''' the table.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                ' Reading a key column of a row in Deleted state throws like any other column.
                Return MyBase.GetFieldString(Me(dt760_293.ChiavePadreDicColumn), dt760_293.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Once the row is in the table and constraints are enforced, a new value is
                ' checked against every other row's five key values at once, and a clash throws.
                MyBase.SetField(Me(dt760_293.ChiavePadreDicColumn), value, dt760_293.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. At most 3 characters.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                ' This reads the second key value, the one FindByKey expects in second place.
                Return MyBase.GetFieldString(Me(dt760_293.ChiavePadreCustomColumn), dt760_293.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Between BeginEdit and EndEdit, the key clash check is deferred until EndEdit.
                MyBase.SetField(Me(dt760_293.ChiavePadreCustomColumn), value, dt760_293.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Part of the primary key. At most 3 characters.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                ' This reads the third key value, the last of the three with the "PK" marker.
                Return MyBase.GetFieldString(Me(dt760_293.ChiaveCustomColumn), dt760_293.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Writing the key value on a detached row is not checked until Add_760_293Row.
                MyBase.SetField(Me(dt760_293.ChiaveCustomColumn), value, dt760_293.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A rejected value shows a message box and leaves the stored value unchanged. The caller
        ''' gets no exception and no result telling it the write did not happen.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                ' The getter has no range check. A value that arrived by merge or deserialization,
                ' such as 5, is returned as is, even though this setter would refuse it.
                Return MyBase.GetFieldShort(Me(dt760_293.CalcoloColumn), dt760_293.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Substring test against "0|1". A Short's text never contains "|", so only 0 and 1
                ' pass. For example, 10 gives "10", which is not a substring, so it is rejected,
                ' and -1 is rejected the same way.
                If "0|1".Contains(Value.ToString) = False Then
                    ' MsgBox shows a modal box, so the setter returns only after the user closes
                    ' it. The message quotes the rejected value and names the column and table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_293", Value.ToString))
                    ' Exit Property skips SetField, so the stored value and the row's RowState
                    ' stay as they were.
                    Exit Property
                End If
                ' This is reached only for 0 or 1. For example, 1 gives "1", which is a substring
                ' of "0|1".
                MyBase.SetField(Me(dt760_293.CalcoloColumn), Value, dt760_293.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property CodReg() As String
            Get
                ' This reads a string of at most 2 characters through the same helper as the other
                ' string columns.
                Return MyBase.GetFieldString(Me(dt760_293.CodRegColumn), dt760_293.CodRegColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like the other string setters, this does no length check. The 2-character limit
                ' rests with the column.
                MyBase.SetField(Me(dt760_293.CodRegColumn), value, dt760_293.CodRegColumn.ColumnName)
            End Set
        End Property

        Public Property Regione() As String
            Get
                ' This reads a string of up to 25 characters, the widest in the table.
                Return MyBase.GetFieldString(Me(dt760_293.RegioneColumn), dt760_293.RegioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A value longer than 25 characters is left for the column to refuse.
                MyBase.SetField(Me(dt760_293.RegioneColumn), value, dt760_293.RegioneColumn.ColumnName)
            End Set
        End Property

        Public Property TipoImpon() As Short
            Get
                ' The getter has no range check, the same as Calcolo.
                Return MyBase.GetFieldShort(Me(dt760_293.TipoImponColumn), dt760_293.TipoImponColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check as Calcolo: only 0 and 1 are stored.
                If "0|1".Contains(Value.ToString) = False Then
                    ' This shows the same modal message as Calcolo, naming TipoImpon instead.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoImpon della tabella 760_293", Value.ToString))
                    Exit Property
                End If
                ' This is reached only for 0 or 1.
                MyBase.SetField(Me(dt760_293.TipoImponColumn), Value, dt760_293.TipoImponColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter is the bolNegative overload below called with False.
        ''' </summary>
        Public Property ValProd() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ValProdColumn), dt760_293.ValProdColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The property does no sign check on write, so negative amounts are passed on as
                ' given. Only the read overload takes bolNegative.
                MyBase.SetField(Me(dt760_293.ValProdColumn), value, dt760_293.ValProdColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only variant. bolNegative is passed straight to GetFieldlong. Writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property ValProd(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ValProdColumn), dt760_293.ValProdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DedRegio() As Long
            Get
                ' This follows the same pattern as ValProd. The plain getter passes False, and the
                ' overload below passes the caller's flag.
                Return MyBase.GetFieldlong(Me(dt760_293.DedRegioColumn), dt760_293.DedRegioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter passes the Long on unchanged, with no rounding or range step here.
                MyBase.SetField(Me(dt760_293.DedRegioColumn), value, dt760_293.DedRegioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic resolves DedRegio and DedRegio(True) as two overloads of one property name.
        ''' Only the parameterless form can be assigned.
        ''' </summary>
        Public ReadOnly Property DedRegio(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.DedRegioColumn), dt760_293.DedRegioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Any Short is stored here. There is no allowed-value check.
        ''' </summary>
        Public Property BaseImpon() As Short
            Get
                ' A value stored from elsewhere comes back without any allowed-value check.
                Return MyBase.GetFieldShort(Me(dt760_293.BaseImponColumn), dt760_293.BaseImponColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short, including negatives such as -1, reaches SetField unchecked. An
                ' Integer such as 40000 already fails conversion to Short at the caller with an
                ' OverflowException.
                MyBase.SetField(Me(dt760_293.BaseImponColumn), value, dt760_293.BaseImponColumn.ColumnName)
            End Set
        End Property

        Public Property ImpBaseImpon() As Long
            Get
                ' This reads the amount through GetFieldlong with False, the same as ValProd.
                Return MyBase.GetFieldlong(Me(dt760_293.ImpBaseImponColumn), dt760_293.ImpBaseImponColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpBaseImponColumn), value, dt760_293.ImpBaseImponColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only overload. Assignment always goes through the parameterless
        ''' ImpBaseImpon.
        ''' </summary>
        Public ReadOnly Property ImpBaseImpon(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpBaseImponColumn), dt760_293.ImpBaseImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcCodAliquota() As Short
            Get
                ' The getter has no range check, so a stored 1 read from a payload is returned
                ' even though the setter refuses 1.
                Return MyBase.GetFieldShort(Me(dt760_293.CalcCodAliquotaColumn), dt760_293.CalcCodAliquotaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Allowed values are 0 and 2: 1 is rejected here, unlike in the other checked
                ' columns. For example, 20 gives "20", which is not a substring of "0|2", so it is
                ' rejected.
                If "0|2".Contains(Value.ToString) = False Then
                    ' This shows the same modal message pattern, naming CalcCodAliquota. For
                    ' example, 1 or 20 lands here and nothing is stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcCodAliquota della tabella 760_293", Value.ToString))
                    Exit Property
                End If
                ' This is reached only for 0 or 2. The value 2 passes because "2" is a substring
                ' of "0|2".
                MyBase.SetField(Me(dt760_293.CalcCodAliquotaColumn), Value, dt760_293.CalcCodAliquotaColumn.ColumnName)
            End Set
        End Property

        Public Property StampaXX() As Short
            Get
                ' The getter has no range check, the same as the other checked Short columns.
                Return MyBase.GetFieldShort(Me(dt760_293.StampaXXColumn), dt760_293.StampaXXColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Same check as Calcolo: only 0 and 1 are stored.
                If "0|1".Contains(Value.ToString) = False Then
                    ' This shows the same message pattern, naming StampaXX.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StampaXX della tabella 760_293", Value.ToString))
                    Exit Property
                End If
                ' This is reached only for 0 or 1.
                MyBase.SetField(Me(dt760_293.StampaXXColumn), Value, dt760_293.StampaXXColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any Short is stored here. There is no allowed-value check.
        ''' </summary>
        Public Property AliManuale() As Short
            Get
                ' This reads a Short with no allowed-value rule on either side.
                Return MyBase.GetFieldShort(Me(dt760_293.AliManualeColumn), dt760_293.AliManualeColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Any Short is stored, the same as BaseImpon.
                MyBase.SetField(Me(dt760_293.AliManualeColumn), value, dt760_293.AliManualeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldDec with False, matching the bolNegative overload below.
        ''' </summary>
        Public Property Aliquota() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt760_293.AliquotaColumn), dt760_293.AliquotaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' Decimal keeps 28 to 29 significant digits, so a rate such as 3.9 is stored
                ' exactly rather than as a binary approximation.
                MyBase.SetField(Me(dt760_293.AliquotaColumn), value, dt760_293.AliquotaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only overload. Like the Long overloads, it has no setter.
        ''' </summary>
        Public ReadOnly Property Aliquota(ByVal bolNegative As Boolean) As Decimal
            Get
                ' This uses GetFieldDec with the caller's flag, the Decimal counterpart of
                ' GetFieldlong in the amount overloads.
                Return MyBase.GetFieldDec(Me(dt760_293.AliquotaColumn), dt760_293.AliquotaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgevTerr() As String
            Get
                ' This reads a string of at most 6 characters. What a DBNull value becomes is
                ' decided in GetFieldString.
                Return MyBase.GetFieldString(Me(dt760_293.AgevTerrColumn), dt760_293.AgevTerrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.AgevTerrColumn), value, dt760_293.AgevTerrColumn.ColumnName)
            End Set
        End Property

        Public Property CodAtt() As String
            Get
                ' This reads a string of at most 5 characters.
                Return MyBase.GetFieldString(Me(dt760_293.CodAttColumn), dt760_293.CodAttColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodAttColumn), value, dt760_293.CodAttColumn.ColumnName)
            End Set
        End Property

        Public Property CodDed1() As String
            Get
                ' This is the first CodDed code. Each CodDedN property is matched by an ImpCodDedN
                ' amount property and a read-only bolNegative overload.
                Return MyBase.GetFieldString(Me(dt760_293.CodDed1Column), dt760_293.CodDed1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDed1Column), value, dt760_293.CodDed1Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDed1() As Long
            Get
                ' The plain getter passes False, the same as every parameterless Long getter in
                ' this row.
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed1Column), dt760_293.ImpCodDed1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing the amount does not touch CodDed1. The pair is kept together only by the
                ' caller.
                MyBase.SetField(Me(dt760_293.ImpCodDed1Column), value, dt760_293.ImpCodDed1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only twin of ImpCodDed1 and passes bolNegative straight through.
        ''' </summary>
        Public ReadOnly Property ImpCodDed1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed1Column), dt760_293.ImpCodDed1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDed2() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDed2Column), dt760_293.CodDed2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDed2Column), value, dt760_293.CodDed2Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDed2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed2Column), dt760_293.ImpCodDed2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDed2Column), value, dt760_293.ImpCodDed2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed2Column), dt760_293.ImpCodDed2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDed3() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDed3Column), dt760_293.CodDed3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDed3Column), value, dt760_293.CodDed3Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDed3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed3Column), dt760_293.ImpCodDed3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDed3Column), value, dt760_293.ImpCodDed3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed3Column), dt760_293.ImpCodDed3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDed4() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDed4Column), dt760_293.CodDed4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDed4Column), value, dt760_293.CodDed4Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDed4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed4Column), dt760_293.ImpCodDed4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDed4Column), value, dt760_293.ImpCodDed4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed4Column), dt760_293.ImpCodDed4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDed5() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDed5Column), dt760_293.CodDed5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDed5Column), value, dt760_293.CodDed5Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDed5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed5Column), dt760_293.ImpCodDed5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDed5Column), value, dt760_293.ImpCodDed5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDed5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDed5Column), dt760_293.ImpCodDed5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This unpaired Long amount has the usual plain and bolNegative read forms.
        ''' </summary>
        Public Property ImpLorda() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpLordaColumn), dt760_293.ImpLordaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpLordaColumn), value, dt760_293.ImpLordaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpLorda(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpLordaColumn), dt760_293.ImpLordaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the first CodDet code. The five CodDet pairs repeat the CodDed pattern exactly.
        ''' </summary>
        Public Property CodDet1() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDet1Column), dt760_293.CodDet1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDet1Column), value, dt760_293.CodDet1Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDet1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet1Column), dt760_293.ImpCodDet1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDet1Column), value, dt760_293.ImpCodDet1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet1Column), dt760_293.ImpCodDet1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDet2() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDet2Column), dt760_293.CodDet2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDet2Column), value, dt760_293.CodDet2Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDet2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet2Column), dt760_293.ImpCodDet2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDet2Column), value, dt760_293.ImpCodDet2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet2Column), dt760_293.ImpCodDet2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDet3() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDet3Column), dt760_293.CodDet3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDet3Column), value, dt760_293.CodDet3Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDet3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet3Column), dt760_293.ImpCodDet3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDet3Column), value, dt760_293.ImpCodDet3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet3Column), dt760_293.ImpCodDet3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDet4() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDet4Column), dt760_293.CodDet4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDet4Column), value, dt760_293.CodDet4Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDet4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet4Column), dt760_293.ImpCodDet4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDet4Column), value, dt760_293.ImpCodDet4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet4Column), dt760_293.ImpCodDet4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodDet5() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDet5Column), dt760_293.CodDet5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDet5Column), value, dt760_293.CodDet5Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodDet5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet5Column), dt760_293.ImpCodDet5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodDet5Column), value, dt760_293.ImpCodDet5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodDet5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodDet5Column), dt760_293.ImpCodDet5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This unpaired Long amount is read with False by default or with the caller's flag
        ''' through the overload.
        ''' </summary>
        Public Property DedReg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.DedRegColumn), dt760_293.DedRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.DedRegColumn), value, dt760_293.DedRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property DedReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.DedRegColumn), dt760_293.DedRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the first CodCred code. The five CodCred pairs repeat the same code, amount and
        ''' overload pattern.
        ''' </summary>
        Public Property CodCred1() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodCred1Column), dt760_293.CodCred1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodCred1Column), value, dt760_293.CodCred1Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodCred1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred1Column), dt760_293.ImpCodCred1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodCred1Column), value, dt760_293.ImpCodCred1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred1Column), dt760_293.ImpCodCred1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCred2() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodCred2Column), dt760_293.CodCred2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodCred2Column), value, dt760_293.CodCred2Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodCred2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred2Column), dt760_293.ImpCodCred2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodCred2Column), value, dt760_293.ImpCodCred2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred2Column), dt760_293.ImpCodCred2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCred3() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodCred3Column), dt760_293.CodCred3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodCred3Column), value, dt760_293.CodCred3Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodCred3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred3Column), dt760_293.ImpCodCred3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodCred3Column), value, dt760_293.ImpCodCred3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred3Column), dt760_293.ImpCodCred3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCred4() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodCred4Column), dt760_293.CodCred4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodCred4Column), value, dt760_293.CodCred4Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodCred4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred4Column), dt760_293.ImpCodCred4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodCred4Column), value, dt760_293.ImpCodCred4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred4Column), dt760_293.ImpCodCred4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodCred5() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodCred5Column), dt760_293.CodCred5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodCred5Column), value, dt760_293.CodCred5Column.ColumnName)
            End Set
        End Property

        Public Property ImpCodCred5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred5Column), dt760_293.ImpCodCred5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCodCred5Column), value, dt760_293.ImpCodCred5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCodCred5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCodCred5Column), dt760_293.ImpCodCred5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This unpaired Long amount follows the same getter pattern as DedReg.
        ''' </summary>
        Public Property CredReg() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.CredRegColumn), dt760_293.CredRegColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.CredRegColumn), value, dt760_293.CredRegColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredReg(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.CredRegColumn), dt760_293.CredRegColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Long amount is read through GetFieldlong like every other amount in the row.
        ''' </summary>
        Public Property ImpNetta() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpNettaColumn), dt760_293.ImpNettaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpNettaColumn), value, dt760_293.ImpNettaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpNettaColumn), dt760_293.ImpNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Long amount has the same two read forms and one write form as the others.
        ''' </summary>
        Public Property ImpCampione() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCampioneColumn), dt760_293.ImpCampioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.ImpCampioneColumn), value, dt760_293.ImpCampioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ImpCampione(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.ImpCampioneColumn), dt760_293.ImpCampioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the only string property among the trailing amounts, at most 6 characters.
        ''' </summary>
        Public Property CodDisp() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_293.CodDispColumn), dt760_293.CodDispColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(dt760_293.CodDispColumn), value, dt760_293.CodDispColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Long amount has no allowed-value or sign check on write.
        ''' </summary>
        Public Property Abbattimento_CI() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.Abbattimento_CIColumn), dt760_293.Abbattimento_CIColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.Abbattimento_CIColumn), value, dt760_293.Abbattimento_CIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Abbattimento_CI(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.Abbattimento_CIColumn), dt760_293.Abbattimento_CIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This Long amount is read and written in the same way as Abbattimento_CI.
        ''' </summary>
        Public Property CredErog() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.CredErogColumn), dt760_293.CredErogColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.CredErogColumn), value, dt760_293.CredErogColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredErog(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.CredErogColumn), dt760_293.CredErogColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last Long amount in the row. Like the others, it has a read-only bolNegative
        ''' overload.
        ''' </summary>
        Public Property CredErogdiCui() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.CredErogdiCuiColumn), dt760_293.CredErogdiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(dt760_293.CredErogdiCuiColumn), value, dt760_293.CredErogdiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CredErogdiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_293.CredErogdiCuiColumn), dt760_293.CredErogdiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Part of the primary key. At most 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' This reads the fourth key value, which FindByKey expects as its fourth argument.
                Return MyBase.GetFieldString(Me(dt760_293.Sys_NumArcColumn), dt760_293.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' On a row in the table, a new value is checked against the other rows' keys while
                ' constraints are enforced.
                MyBase.SetField(Me(dt760_293.Sys_NumArcColumn), value, dt760_293.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Normally filled by auto-increment. A value set by hand must not repeat another row's
        ''' full key, or the primary key rejects it.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                ' The value is read through GetFieldInt, because Sys_Identity and Sys_NumDic are
                ' the table's only Integer columns.
                Return MyBase.GetFieldInt(Me(dt760_293.Sys_IdentityColumn), dt760_293.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Writing here overrides the number that auto-increment assigned when NewRow
                ' created the row.
                MyBase.SetField(Me(dt760_293.Sys_IdentityColumn), value, dt760_293.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column allows no null and has no
        ''' default.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                ' This reads the required Integer through GetFieldInt, the same as Sys_Identity.
                Return MyBase.GetFieldInt(Me(dt760_293.Sys_NumDicColumn), dt760_293.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Setting this on the detached row before Add_760_293Row is what lets the add pass
                ' the not-null check.
                MyBase.SetField(Me(dt760_293.Sys_NumDicColumn), value, dt760_293.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
