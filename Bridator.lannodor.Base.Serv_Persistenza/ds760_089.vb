' Defines a typed DataSet with a single table named 760_089, a typed table class that declares
' thirty-nine columns and a composite primary key, and a typed row class whose properties read and
' write each column through helpers inherited from DataRowBase. The DataSet builds the table in
' one of two ways: from scratch in InitClass, or, when deserialized, from an XML schema string
' followed by a Merge. In the merge path the typed table and column fields are bound afterwards by
' InitVars, which looks columns up by name. Rows come from the table's NewRowFromBuilder override,
' so rows it builds are _760_089Row objects that cache their owning typed table. Three
' short-valued setters check the value against a fixed list and show a message box instead of
' storing a value that is not listed.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Xml
Imports System.Runtime.Serialization
#Region " DataSet class "

'''<summary>
'''    DataSet defining all of the Typed DataTables.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_089
    Inherits DataSetBase

#Region " DataTable field variables "

    ''' <summary>
    ''' Typed reference to the one table. InitClass or InitVars sets it, and the _760_089 property
    ''' returns it, so it is Nothing whenever InitVars ran without a table named 760_089 present.
    ''' </summary>
    Private dt760_089 As _760_089DataTable

#End Region

    ''' <summary>
    ''' Fresh construction path: InitClass builds the table with its full column set and key, and no
    ''' schema is read.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' SerializationInfo.GetValue throws when no XmlSchema entry exists, so the Else branch runs
    ''' only when the stored entry is Nothing. The scratch DataSet's name and constraint setting are
    ''' copied before its columns are merged in, and the row data is read from the info last, once
    ''' the structure and typed fields exist.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        ' Get the XmlSchema from the SerializationInfo
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))

        If Not (strSchema Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ' ReadXmlSchema loads structure only, so the scratch DataSet holds tables and columns
            ' but no rows.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            ' When the schema has no table of this name, no typed table is added here; Merge then
            ' brings in the schema's tables as they are, and InitVars leaves the typed field
            ' Nothing.
            If Not (ds.Tables("760_089") Is Nothing) Then
                ' The typed table starts with no columns, because bridator table-copy constructor skips
                ' InitClass. Bridator columns arrive through the Merge below.
                MyBase.Tables.Add(New _760_089DataTable(ds.Tables("760_089")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes the merge create, in the empty typed table, every
            ' column the schema defines. This must come before InitVars, which can only find
            ' columns that already exist.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds dt760_089 and the table's column fields now that the merged columns exist;
            ' without this step every typed column accessor and row property would work with
            ' Nothing.
            InitVars()
        Else
            ' Reached only when the stored schema entry is Nothing; the default structure is built
            ' instead of the serialized one.
            InitClass()
        End If
        ' GetSerializationData fills the tables built above with the serialized data, so it has to
        ' follow both branches.
        Me.GetSerializationData(info, context)
    End Sub

#Region " DataTable references "

    'DataTable Initialize and Declarations
    Friend Sub InitVars()
        ' CType of a missing table gives Nothing, which the check below handles; a table with this
        ' name but of another class would make the cast throw InvalidCastException.
        dt760_089 = CType(Tables("760_089"), _760_089DataTable)

        If Not (dt760_089 Is Nothing) Then
            ' Rebinds the table's column fields, which the copy constructor leaves unset.
            dt760_089.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name and turns on constraint checking, so the table's primary key is
    ''' enforced each time a row is added or a key value changes.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_089"
        Me.EnforceConstraints = True
        ' The table's parameterless constructor runs its own InitClass, so the table arrives with
        ' all columns and its primary key already defined before it joins Tables.
        dt760_089 = New _760_089DataTable()
        MyBase.Tables.Add(dt760_089)

    End Sub

#End Region

    ''' <summary>
    ''' Returning False keeps Tables and Relations out of property serialization. The class
    ''' recreates bridator table itself, either in InitClass or from the serialized schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables in order and returns the first table whose runtime type equals objtype exactly,
    ''' so a base type does not match. For example, GetType(_760_089DataTable) returns the typed
    ''' table while GetType(DataTableBase) returns Nothing. With no match, or with an empty Tables
    ''' collection, the result is Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

        Dim dttrovata As DataTable
        For Each dttrovata In Tables
            If Equals(dttrovata.GetType, objtype) Then
                ' A table whose type matches but that does not derive from DataTableBase makes
                ' this cast throw InvalidCastException.
                Return CType(dttrovata, DataTableBase)
            End If
        Next

        Return Nothing


    End Function

    '''<summary>
    ''' Gets the _760_089 table.
    '''</summary>
    Public ReadOnly Property _760_089() As _760_089DataTable
        Get
            ' Returns the cached field rather than looking the table up again, so it reflects
            ' whichever of InitClass or InitVars ran last, not later changes to Tables.
            Return dt760_089
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone copies the structure without rows. InitVars then binds the clone's typed fields
    ''' to bridator own table and columns, so bridator accessors address the clone.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The cast holds because MyBase.Clone creates an instance of the same runtime type as the
        ' source DataSet.
        Dim cln As ds760_089 = CType(MyBase.Clone, ds760_089)
        cln.InitVars()

        Return cln
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_089DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " DataColumn references "

        ''' <summary>
        ''' One field per column. InitClass fills them on fresh construction, and InitVars fills
        ''' them by name after a merge or a clone. The Column properties and every typed row
        ''' property read the columns through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalc_K As DataColumn
        Private dcK1 As DataColumn
        Private dcTotImp_II As DataColumn
        Private dcTotAccCed_II As DataColumn
        Private dcTotImp_III As DataColumn
        Private dcSezIIIFlag As DataColumn
        Private dcTotEcc_III As DataColumn
        Private dcK17CodFis As DataColumn
        Private dcK17Cod As DataColumn
        Private dcK17Dat As DataColumn
        Private dcK17Imp As DataColumn
        Private dcK17Trust As DataColumn
        Private dcTotImp_V As DataColumn
        Private dcTotImpTrust_V As DataColumn
        Private dcK20 As DataColumn
        Private dcK21DaUnico As DataColumn
        Private dcK21DaRV As DataColumn
        Private dcK21 As DataColumn
        Private dcK22 As DataColumn
        Private dcK23 As DataColumn
        Private dcK24 As DataColumn
        Private dcK25 As DataColumn
        Private dcK26 As DataColumn
        Private dcK27 As DataColumn
        Private dcNumProI As DataColumn
        Private dcNumProII As DataColumn
        Private dcNumProIII As DataColumn
        Private dcNumProV As DataColumn
        Private dcForzaDati As DataColumn
        Private dcProvenienza As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Costruttore"

        ''' <summary>
        ''' InitClass creates every column and the primary key before the base-class settings below
        ''' are assigned. The same five assignments are repeated in the copy constructor, so a
        ''' change to one must be mirrored in the other.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_089")
            InitClass()
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

        ''' <summary>
        ''' Copy path used by deserialization. Only the source table's name is taken; no columns or
        ''' constraints are copied, and the column fields stay Nothing until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2023"
            YearForDbUnico = "2023"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "lannodor"
        End Sub

#End Region

#Region "Colonne"

        ''' <summary>
        ''' Columns are looked up by name. A column missing from the current schema leaves bridator field
        ''' Nothing, and the typed row property that uses that column then fails.
        ''' </summary>
        Friend Sub InitVars()
            ' Must run after the columns exist, as after the Merge in the DataSet's
            ' deserialization constructor or after Clone; a misspelled name here leaves that one
            ' field Nothing without any error.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalc_K = MyBase.Columns("Calc_K")
            Me.dcK1 = MyBase.Columns("K1")
            Me.dcTotImp_II = MyBase.Columns("TotImp_II")
            Me.dcTotAccCed_II = MyBase.Columns("TotAccCed_II")
            Me.dcTotImp_III = MyBase.Columns("TotImp_III")
            Me.dcSezIIIFlag = MyBase.Columns("SezIIIFlag")
            Me.dcTotEcc_III = MyBase.Columns("TotEcc_III")
            Me.dcK17CodFis = MyBase.Columns("K17CodFis")
            Me.dcK17Cod = MyBase.Columns("K17Cod")
            Me.dcK17Dat = MyBase.Columns("K17Dat")
            Me.dcK17Imp = MyBase.Columns("K17Imp")
            Me.dcK17Trust = MyBase.Columns("K17Trust")
            Me.dcTotImp_V = MyBase.Columns("TotImp_V")
            Me.dcTotImpTrust_V = MyBase.Columns("TotImpTrust_V")
            Me.dcK20 = MyBase.Columns("K20")
            Me.dcK21DaUnico = MyBase.Columns("K21DaUnico")
            Me.dcK21DaRV = MyBase.Columns("K21DaRV")
            Me.dcK21 = MyBase.Columns("K21")
            Me.dcK22 = MyBase.Columns("K22")
            Me.dcK23 = MyBase.Columns("K23")
            Me.dcK24 = MyBase.Columns("K24")
            Me.dcK25 = MyBase.Columns("K25")
            Me.dcK26 = MyBase.Columns("K26")
            Me.dcK27 = MyBase.Columns("K27")
            Me.dcNumProI = MyBase.Columns("NumProI")
            Me.dcNumProII = MyBase.Columns("NumProII")
            Me.dcNumProIII = MyBase.Columns("NumProIII")
            Me.dcNumProV = MyBase.Columns("NumProV")
            Me.dcForzaDati = MyBase.Columns("ForzaDati")
            Me.dcProvenienza = MyBase.Columns("Provenienza")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates each column with a fixed .NET type and appends it, so column ordinals follow
        ''' this sequence. String columns get a MaxLength, and the DataTable rejects a longer string
        ''' when it is stored, for example a two-character value in FLAG.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' Both key columns carry a PK extended property, but the constraint at the end of this
            ' method is what makes the key, and that constraint also includes Sys_NumArc, which
            ' has no such entry.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Int16 columns hold -32768 to 32767 and are exposed on the row as Short; Calc_K is
            ' one of the three Short columns whose setter also checks a fixed list of values.
            Me.dcCalc_K = New DataColumn("Calc_K", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalc_K)
            ' Int64 columns back the Long row properties, each of which also has a read-only
            ' overload that takes a bolNegative flag.
            Me.dcK1 = New DataColumn("K1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK1)
            Me.dcTotImp_II = New DataColumn("TotImp_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImp_II)
            Me.dcTotAccCed_II = New DataColumn("TotAccCed_II", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotAccCed_II)
            Me.dcTotImp_III = New DataColumn("TotImp_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImp_III)
            Me.dcSezIIIFlag = New DataColumn("SezIIIFlag", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSezIIIFlag)
            Me.dcTotEcc_III = New DataColumn("TotEcc_III", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotEcc_III)
            ' Up to 11 characters; a longer string is refused when stored.
            Me.dcK17CodFis = New DataColumn("K17CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcK17CodFis.MaxLength = 11
            MyBase.Columns.Add(dcK17CodFis)
            Me.dcK17Cod = New DataColumn("K17Cod", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK17Cod)
            Me.dcK17Dat = New DataColumn("K17Dat", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Up to 8 characters, kept as a string column rather than a date type.
            Me.dcK17Dat.MaxLength = 8
            MyBase.Columns.Add(dcK17Dat)
            Me.dcK17Imp = New DataColumn("K17Imp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK17Imp)
            Me.dcK17Trust = New DataColumn("K17Trust", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK17Trust)
            Me.dcTotImp_V = New DataColumn("TotImp_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImp_V)
            Me.dcTotImpTrust_V = New DataColumn("TotImpTrust_V", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotImpTrust_V)
            Me.dcK20 = New DataColumn("K20", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK20)
            Me.dcK21DaUnico = New DataColumn("K21DaUnico", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK21DaUnico)
            Me.dcK21DaRV = New DataColumn("K21DaRV", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK21DaRV)
            Me.dcK21 = New DataColumn("K21", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK21)
            Me.dcK22 = New DataColumn("K22", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK22)
            Me.dcK23 = New DataColumn("K23", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK23)
            Me.dcK24 = New DataColumn("K24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK24)
            Me.dcK25 = New DataColumn("K25", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK25)
            Me.dcK26 = New DataColumn("K26", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK26)
            Me.dcK27 = New DataColumn("K27", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcK27)
            Me.dcNumProI = New DataColumn("NumProI", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumProI)
            Me.dcNumProII = New DataColumn("NumProII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumProII)
            Me.dcNumProIII = New DataColumn("NumProIII", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumProIII)
            Me.dcNumProV = New DataColumn("NumProV", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNumProV)
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            Me.dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcProvenienza)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' AutoIncrement gives a value when a row is created from this table. With seed 1 and
            ' step 1, the first row created gets 1, the second 2, and so on. AllowDBNull False
            ' means the cell can never be cleared.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' Refuses DBNull but has no default and no auto-increment, so each row needs a value
            ' here before Rows.Add; otherwise adding throws NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)


            ' The third argument True makes this unique constraint the table's primary key over
            ' ChiavePadre, ChiaveCustom and Sys_NumArc, in that order. Becoming the key also makes
            ' the three columns refuse DBNull. With EnforceConstraints on, a second row with the
            ' same three values throws ConstraintException, while rows that differ in just one of
            ' them, such as a different Sys_NumArc, are accepted.
            Me.Constraints.Add(New UniqueConstraint("Uqc760_089", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

#End Region

#Region "Proprieta'"

        ''' <summary>
        ''' Each column accessor returns its bound field unchanged, so it is Nothing until InitClass
        ''' or InitVars has set it.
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

        Public ReadOnly Property Calc_KColumn() As DataColumn
            Get
                Return dcCalc_K
            End Get
        End Property

        Public ReadOnly Property K1Column() As DataColumn
            Get
                Return dcK1
            End Get
        End Property

        Public ReadOnly Property TotImp_IIColumn() As DataColumn
            Get
                Return dcTotImp_II
            End Get
        End Property

        Public ReadOnly Property TotAccCed_IIColumn() As DataColumn
            Get
                Return dcTotAccCed_II
            End Get
        End Property

        Public ReadOnly Property TotImp_IIIColumn() As DataColumn
            Get
                Return dcTotImp_III
            End Get
        End Property

        Public ReadOnly Property SezIIIFlagColumn() As DataColumn
            Get
                Return dcSezIIIFlag
            End Get
        End Property

        Public ReadOnly Property TotEcc_IIIColumn() As DataColumn
            Get
                Return dcTotEcc_III
            End Get
        End Property

        Public ReadOnly Property K17CodFisColumn() As DataColumn
            Get
                Return dcK17CodFis
            End Get
        End Property

        Public ReadOnly Property K17CodColumn() As DataColumn
            Get
                Return dcK17Cod
            End Get
        End Property

        Public ReadOnly Property K17DatColumn() As DataColumn
            Get
                Return dcK17Dat
            End Get
        End Property

        Public ReadOnly Property K17ImpColumn() As DataColumn
            Get
                Return dcK17Imp
            End Get
        End Property

        Public ReadOnly Property K17TrustColumn() As DataColumn
            Get
                Return dcK17Trust
            End Get
        End Property

        Public ReadOnly Property TotImp_VColumn() As DataColumn
            Get
                Return dcTotImp_V
            End Get
        End Property

        Public ReadOnly Property TotImpTrust_VColumn() As DataColumn
            Get
                Return dcTotImpTrust_V
            End Get
        End Property

        Public ReadOnly Property K20Column() As DataColumn
            Get
                Return dcK20
            End Get
        End Property

        Public ReadOnly Property K21DaUnicoColumn() As DataColumn
            Get
                Return dcK21DaUnico
            End Get
        End Property

        Public ReadOnly Property K21DaRVColumn() As DataColumn
            Get
                Return dcK21DaRV
            End Get
        End Property

        Public ReadOnly Property K21Column() As DataColumn
            Get
                Return dcK21
            End Get
        End Property

        Public ReadOnly Property K22Column() As DataColumn
            Get
                Return dcK22
            End Get
        End Property

        Public ReadOnly Property K23Column() As DataColumn
            Get
                Return dcK23
            End Get
        End Property

        Public ReadOnly Property K24Column() As DataColumn
            Get
                Return dcK24
            End Get
        End Property

        Public ReadOnly Property K25Column() As DataColumn
            Get
                Return dcK25
            End Get
        End Property

        Public ReadOnly Property K26Column() As DataColumn
            Get
                Return dcK26
            End Get
        End Property

        Public ReadOnly Property K27Column() As DataColumn
            Get
                Return dcK27
            End Get
        End Property

        Public ReadOnly Property NumProIColumn() As DataColumn
            Get
                Return dcNumProI
            End Get
        End Property

        Public ReadOnly Property NumProIIColumn() As DataColumn
            Get
                Return dcNumProII
            End Get
        End Property

        Public ReadOnly Property NumProIIIColumn() As DataColumn
            Get
                Return dcNumProIII
            End Get
        End Property

        Public ReadOnly Property NumProVColumn() As DataColumn
            Get
                Return dcNumProV
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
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
        ''' Counts every row in Rows, including rows marked Deleted that stay in the collection
        ''' until AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access into Rows. An index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException, and the cast holds for rows built through NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_089Row
            Get
                Return CType(Me.Rows(index), _760_089Row)
            End Get
        End Property

#End Region

#Region "Public Methods"

        ''' <summary>
        ''' Copies structure without rows; InitVars then binds the column fields to the clone's own
        ''' columns by name, so the clone's accessors do not reach the source table.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_089DataTable = CType(MyBase.Clone, _760_089DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is already a typed row. It is
        ''' detached, already has its Sys_Identity value, and joins the table only through
        ''' Add_760_089Row.
        ''' </summary>
        Public Function New_760_089Row() As _760_089Row
            Return CType(Me.NewRow, _760_089Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once and leaves it Detached. Unlike Delete, it leaves
        ''' no Deleted row behind for a later save to see.
        ''' </summary>
        Public Sub Remove_760_089Row(ByVal row As _760_089Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks MaxLength, the columns that refuse DBNull and the primary key, throwing on
        ''' the first failure; an accepted row takes the Added state.
        ''' </summary>
        Public Sub Add_760_089Row(ByVal row As _760_089Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows, so the items are DataRow references to typed rows; adding or removing
        ''' rows during the loop makes the enumerator throw.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
#End Region

#Region "Overrides"
        ''' <summary>
        ''' DataTable calls this whenever it builds a row, so rows that are built for this table,
        ''' including those from merges, are _760_089Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_089Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable which type to use for the row arrays it creates, such as the result of
        ''' Select, so those arrays hold typed rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_089Row)
        End Function
#End Region

#Region "Ricerca per chiave primaria"

        ''' <summary>
        ''' The arguments follow the key's column order. Find returns Nothing when no row matches,
        ''' for example a Sys_NumArc that no row holds, and it needs the table to have a primary
        ''' key, which InitClass defines.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_089Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_089Row)
        End Function

#End Region

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_089Row
        Inherits DataRowBase

#Region "Variabili"

        ''' <summary>
        ''' Typed row. It caches bridator owning table so that each property can reach the typed column
        ''' objects.
        ''' </summary>
        Private dt760_089 As _760_089DataTable

#End Region

#Region " Construtor "

        ''' <summary>
        ''' Rows reach this constructor from NewRowFromBuilder, so Me.Table is the typed table and
        ''' the cast succeeds. The cache is set once and every property depends on it.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_089 = CType(Me.Table, _760_089DataTable)
        End Sub

#End Region

#Region " Public Column Properties "

        ''' <summary>
        ''' String properties pass the current cell value and the column name to GetFieldString and
        ''' SetField of DataRowBase, which do the reading and writing; the column's MaxLength limits
        ''' what can be stored.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.FLAGColumn), Me.dt760_089.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.FLAGColumn), Value, Me.dt760_089.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.DatVarColumn), Me.dt760_089.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.DatVarColumn), Value, Me.dt760_089.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.OraVarColumn), Me.dt760_089.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.OraVarColumn), Value, Me.dt760_089.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.FlagEditColumn), Me.dt760_089.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.FlagEditColumn), Value, Me.dt760_089.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' First key column; a new value must keep the three-column key unique among the table's
        ''' rows, since constraints are enforced.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.ChiavePadreColumn), Me.dt760_089.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.ChiavePadreColumn), Value, Me.dt760_089.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second key column, up to three characters, combined with ChiavePadre and Sys_NumArc for
        ''' uniqueness.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.ChiaveCustomColumn), Me.dt760_089.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.ChiaveCustomColumn), Value, Me.dt760_089.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Short values are read through GetFieldShort with the cell value and the column name.
        ''' </summary>
        Public Property Calc_K() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.Calc_KColumn), Me.dt760_089.Calc_KColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value's text must appear inside the string 0|1. A value of 1 gives "1",
                ' which is found, so it is stored. A value of 2 or 10 is not a substring, so a
                ' message box shows the value and the cell keeps its old content, with no
                ' exception raised to the caller.
                If "0|1".Contains(Value.ToString) = False Then MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna Calc_K della tabella 760_089") Else Me.SetField(Me(dt760_089.Calc_KColumn), Value, Me.dt760_089.Calc_KColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless getter calls GetFieldlong with bolNegative False, and the overload
        ''' below passes the caller's flag instead.
        ''' </summary>
        Public Property K1() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K1Column), Me.dt760_089.K1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K1Column), Value, Me.dt760_089.K1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only twin of K1 with the flag chosen by the caller; writes go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property K1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K1Column), Me.dt760_089.K1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same Long pattern as K1: a default read with False, a flagged read-only overload, and a
        ''' setter with no range check.
        ''' </summary>
        Public Property TotImp_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImp_IIColumn), Me.dt760_089.TotImp_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.TotImp_IIColumn), Value, Me.dt760_089.TotImp_IIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImp_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImp_IIColumn), Me.dt760_089.TotImp_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotAccCed_II() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotAccCed_IIColumn), Me.dt760_089.TotAccCed_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.TotAccCed_IIColumn), Value, Me.dt760_089.TotAccCed_IIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotAccCed_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotAccCed_IIColumn), Me.dt760_089.TotAccCed_IIColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImp_III() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImp_IIIColumn), Me.dt760_089.TotImp_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.TotImp_IIIColumn), Value, Me.dt760_089.TotImp_IIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImp_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImp_IIIColumn), Me.dt760_089.TotImp_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same substring test as Calc_K, but against 0|1|2.
        ''' </summary>
        Public Property SezIIIFlag() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.SezIIIFlagColumn), Me.dt760_089.SezIIIFlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' A value of 2 yields "2", found in 0|1|2, and is stored; 3 or -1 are not found,
                ' so the message box appears and the cell is left unchanged.
                If "0|1|2".Contains(Value.ToString) = False Then MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna SezIIIFlag della tabella 760_089") Else Me.SetField(Me(dt760_089.SezIIIFlagColumn), Value, Me.dt760_089.SezIIIFlagColumn.ColumnName)
            End Set
        End Property

        Public Property TotEcc_III() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotEcc_IIIColumn), Me.dt760_089.TotEcc_IIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.TotEcc_IIIColumn), Value, Me.dt760_089.TotEcc_IIIColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotEcc_III(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotEcc_IIIColumn), Me.dt760_089.TotEcc_IIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored as text up to 11 characters; the setter does no check of its own beyond the
        ''' column's length limit.
        ''' </summary>
        Public Property K17CodFis() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.K17CodFisColumn), Me.dt760_089.K17CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.K17CodFisColumn), Value, Me.dt760_089.K17CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts the same three values as SezIIIFlag through the same substring test.
        ''' </summary>
        Public Property K17Cod() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.K17CodColumn), Me.dt760_089.K17CodColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' For example 1 is stored, while 12 gives "12", which is not inside 0|1|2, so it
                ' is refused with a message box.
                If "0|1|2".Contains(Value.ToString) = False Then MsgBox($"Il valore {Value.ToString} non e' un valore ammesso nel combo associato alla colonna K17Cod della tabella 760_089") Else Me.SetField(Me(dt760_089.K17CodColumn), Value, Me.dt760_089.K17CodColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Eight-character text column, read and written as a string without conversion here.
        ''' </summary>
        Public Property K17Dat() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.K17DatColumn), Me.dt760_089.K17DatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.K17DatColumn), Value, Me.dt760_089.K17DatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long with the same default-false read and flagged overload as the other Int64 columns.
        ''' </summary>
        Public Property K17Imp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K17ImpColumn), Me.dt760_089.K17ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K17ImpColumn), Value, Me.dt760_089.K17ImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K17Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K17ImpColumn), Me.dt760_089.K17ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K17Trust() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K17TrustColumn), Me.dt760_089.K17TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K17TrustColumn), Value, Me.dt760_089.K17TrustColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K17Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K17TrustColumn), Me.dt760_089.K17TrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImp_V() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImp_VColumn), Me.dt760_089.TotImp_VColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.TotImp_VColumn), Value, Me.dt760_089.TotImp_VColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImp_V(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImp_VColumn), Me.dt760_089.TotImp_VColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotImpTrust_V() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImpTrust_VColumn), Me.dt760_089.TotImpTrust_VColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.TotImpTrust_VColumn), Value, Me.dt760_089.TotImpTrust_VColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotImpTrust_V(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.TotImpTrust_VColumn), Me.dt760_089.TotImpTrust_VColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' K20 through K27 all follow the Long pattern: a parameterless read with bolNegative
        ''' False, a flagged read-only overload and a plain setter.
        ''' </summary>
        Public Property K20() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K20Column), Me.dt760_089.K20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K20Column), Value, Me.dt760_089.K20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K20Column), Me.dt760_089.K20Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K21DaUnico() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K21DaUnicoColumn), Me.dt760_089.K21DaUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K21DaUnicoColumn), Value, Me.dt760_089.K21DaUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K21DaUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K21DaUnicoColumn), Me.dt760_089.K21DaUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K21DaRV() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K21DaRVColumn), Me.dt760_089.K21DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K21DaRVColumn), Value, Me.dt760_089.K21DaRVColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K21DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K21DaRVColumn), Me.dt760_089.K21DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K21() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K21Column), Me.dt760_089.K21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K21Column), Value, Me.dt760_089.K21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K21Column), Me.dt760_089.K21Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K22() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K22Column), Me.dt760_089.K22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K22Column), Value, Me.dt760_089.K22Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K22Column), Me.dt760_089.K22Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K23() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K23Column), Me.dt760_089.K23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K23Column), Value, Me.dt760_089.K23Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K23Column), Me.dt760_089.K23Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K24() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K24Column), Me.dt760_089.K24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K24Column), Value, Me.dt760_089.K24Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K24Column), Me.dt760_089.K24Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K25() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K25Column), Me.dt760_089.K25Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K25Column), Value, Me.dt760_089.K25Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K25Column), Me.dt760_089.K25Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K26() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K26Column), Me.dt760_089.K26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K26Column), Value, Me.dt760_089.K26Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K26Column), Me.dt760_089.K26Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property K27() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K27Column), Me.dt760_089.K27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_089.K27Column), Value, Me.dt760_089.K27Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property K27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_089.K27Column), Me.dt760_089.K27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The NumPro properties store any Short, without the list check used by Calc_K, SezIIIFlag
        ''' and K17Cod.
        ''' </summary>
        Public Property NumProI() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.NumProIColumn), Me.dt760_089.NumProIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_089.NumProIColumn), Value, Me.dt760_089.NumProIColumn.ColumnName)
            End Set
        End Property

        Public Property NumProII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.NumProIIColumn), Me.dt760_089.NumProIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_089.NumProIIColumn), Value, Me.dt760_089.NumProIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumProIII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.NumProIIIColumn), Me.dt760_089.NumProIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_089.NumProIIIColumn), Value, Me.dt760_089.NumProIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumProV() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.NumProVColumn), Me.dt760_089.NumProVColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_089.NumProVColumn), Value, Me.dt760_089.NumProVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' One-character text; a longer string is refused by the column's MaxLength.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.ForzaDatiColumn), Me.dt760_089.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.ForzaDatiColumn), Value, Me.dt760_089.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Any Short is stored; no list of allowed values is checked here.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_089.ProvenienzaColumn), Me.dt760_089.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                Me.SetField(Me(dt760_089.ProvenienzaColumn), Value, Me.dt760_089.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third key column, up to three characters; the trio ChiavePadre, ChiaveCustom and
        ''' Sys_NumArc must be unique within the table.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(dt760_089.Sys_NumArcColumn), Me.dt760_089.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_089.Sys_NumArcColumn), Value, Me.dt760_089.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read through GetFieldInt. The column refuses DBNull, and its value comes from the
        ''' auto-increment counter when the row is created.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_089.Sys_IdentityColumn), Me.dt760_089.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_089.Sys_IdentityColumn), Value, Me.dt760_089.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Must be set before the row is added, because the column refuses DBNull and has no
        ''' default value.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(dt760_089.Sys_NumDicColumn), Me.dt760_089.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                Me.SetField(Me(dt760_089.Sys_NumDicColumn), Value, Me.dt760_089.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
#End Region
