' Typed DataSet holding one table named "760_165", together with its typed table and typed row
' classes. The table's structure is either built in code or rebuilt from a serialized schema. The
' dataset keeps its table in the dt760_165 field and the table keeps its columns in fields. Each
' row reaches its values through its table's column properties, so those fields must be bound
' before any row property is used. InitClass builds everything fresh, while the deserialization
' constructor and both Clone methods go through InitVars, which rebinds the fields by name to
' objects already present. Option Strict Off permits implicit narrowing, such as the Object from
' SerializationInfo assigned to a String and the row's Table assigned to the typed table field.
Option Strict Off
Option Explicit On

''' <summary>
''' Serializable lets runtime serialization reach the protected constructor below, and
''' DebuggerStepThrough makes the debugger step over this class's code.
''' </summary>
<Serializable(), _
    System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_165
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Holds the single typed table; it is Nothing when a deserialized schema carried no table by
    ''' that name, so callers of the _760_165 property must allow for that.
    ''' </summary>
    Private dt760_165 As _760_165DataTable

#Region " Costruttore "

    ''' <summary>
    ''' Builds an empty dataset whose table, columns and key constraint are all created in code by
    ''' InitClass.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' Creazione delle strutture delle tabelle
        Call InitClass()
    End Sub

#End Region

#Region " Costruttore di Serializzazione"

    ''' <summary>
    ''' Deserialization constructor. If the XmlSchema entry holds a schema, the structure is rebuilt
    ''' from it; if the entry holds Nothing, the structure is built as in the public constructor.
    ''' Both branches end in GetSerializationData, so the content is restored only once the
    ''' structure exists.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()

        ' Get the XmlSchema property from SerializationInfo passed by the Runtimes
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        ' if strSchema is not a null reference (Nothing in VB.NET), then the typed dataset 
        ' was enumerated as <DataSet>.GetTypedDataSetSchema()
        If (Not (strSchema) Is Nothing) Then

            ' create a standard DataSet to read the XmlSchema which initialized bridator own schema
            Dim ds As System.Data.DataSet = New DataSet()
            ' A plain DataSet reads the schema first, so bridator tables and constraints can be merged
            ' into this typed one.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is created with only the source table's name and no columns; Merge
            ' with MissingSchemaAction.Add then matches it by that name and adds the schema's
            ' columns and constraints to it.
            If (ds.Tables("760_165") IsNot Nothing) Then Me.Tables.Add(New _760_165DataTable(ds.Tables("760_165")))

            ' Name and constraint mode come from the schema rather than from InitClass, so a
            ' schema with EnforceConstraints turned off keeps it off here.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            'Merge tables, constraints, and so forth, from dataset 
            'just loaded into ds into the typed dataset
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs after Merge because only then does the typed table hold bridator columns; the column
            ' fields are looked up by name, so running it earlier would bind them all to Nothing.
            Call Me.InitVars()

        Else
            ' With no schema, the code-built structure from InitClass is used, so the serialized
            ' content must fit the columns and key defined there.
            Call InitClass()
        End If

        ' Restores the serialized content into the structure prepared above, which is why it comes
        ' last in both branches.
        Me.GetSerializationData(info, context)

    End Sub

#End Region

#Region " InitVars "
    ''' <summary>
    ''' Rebinds the table field, and through it every column field, to objects already in the
    ''' collections by looking them up by name. The table found under "760_165" must be a
    ''' _760_165DataTable or absent; any other DataTable under that name makes the CType fail.
    ''' </summary>
    Friend Sub InitVars()

        Me.dt760_165 = CType(MyBase.Tables("760_165"), _760_165DataTable)
        ' The table may be missing when the schema came without it, so bridator columns are bound only
        ' when it exists.
        If (Me.dt760_165 IsNot Nothing) Then Call Me.dt760_165.InitVars()

    End Sub
#End Region

#Region " InitClass "

    ''' <summary>
    ''' Code-built structure used by the public constructor and by deserialization without a schema.
    ''' EnforceConstraints True makes the table's unique key checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "ds760_165"

        Me.EnforceConstraints = True

        ' tabelle
        Me.dt760_165 = New _760_165DataTable()
        ' Adding through MyBase.Tables places the table under the name "760_165" that InitVars and
        ' the deserialization constructor look up.
        MyBase.Tables.Add(Me.dt760_165)

    End Sub
#End Region

#Region " ShouldSerialize "

    ''' <summary>
    ''' Returning False keeps the Tables collection out of property-based serialization; the
    ''' constructors rebuild it instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same treatment as the tables; InitClass defines no relations.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

#End Region

#Region " GetTabellaByType "

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' Matching is by type equality, not inheritance. GetType(ds760_165._760_165DataTable) finds
    ''' the typed table, while GetType(DataTableBase) finds nothing even though the typed table
    ''' derives from it. A matched table that isn't a DataTableBase makes the cast fail.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        For Each obj As System.Data.DataTable In MyBase.Tables
            If (Object.Equals(obj.GetType, objtype)) Then _
                Return CType(obj, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
        Next
        Return Nothing

    End Function
#End Region

#Region " Proprietà Tabelle "

    ''' <summary>
    ''' Returns the field bound by InitClass or InitVars rather than looking the table up again, so
    ''' it is Nothing when the deserialized schema lacked the table.
    ''' </summary>
    Public ReadOnly Property _760_165() As _760_165DataTable
        Get
            Return Me.dt760_165
        End Get
    End Property
#End Region

#Region " Clone "
    ''' <summary>
    ''' The base Clone copies the structure without data into a new instance. InitVars then rebinds
    ''' the clone's field to the table actually in the clone's collection, so _760_165 on the clone
    ''' returns that copy.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As ds760_165 = CType(MyBase.Clone, ds760_165)
        cln.InitVars()
        Return cln
    End Function
#End Region

#Region "760_165DataTable "

    ''' <summary>
    ''' Typed table whose column fields are set either by InitClass, when the table is built in
    ''' code, or by InitVars, when the columns arrive through Merge or Clone. Each row property goes
    ''' through these fields, so rows of a table with unbound fields cannot read or write their
    ''' values.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_165DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' One field per column; each stays Nothing until InitClass or InitVars sets it.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCodFis As DataColumn
        Private dcRedd As DataColumn
        Private dcFondi As DataColumn
        Private dcCredEstero As DataColumn
        Private dcRit As DataColumn
        Private dcEccImp As DataColumn
        Private dcAltriCred As DataColumn
        Private dcAccVers As DataColumn
        Private dcImpEst As DataColumn
        Private dcRecImpSos As DataColumn
        Private dcTrustEstero As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#Region " Proprietà Colonne "

        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property

        Public ReadOnly Property ReddColumn() As DataColumn
            Get
                Return Me.dcRedd
            End Get
        End Property

        Public ReadOnly Property FondiColumn() As DataColumn
            Get
                Return Me.dcFondi
            End Get
        End Property

        Public ReadOnly Property CredEsteroColumn() As DataColumn
            Get
                Return Me.dcCredEstero
            End Get
        End Property

        Public ReadOnly Property RitColumn() As DataColumn
            Get
                Return Me.dcRit
            End Get
        End Property

        Public ReadOnly Property EccImpColumn() As DataColumn
            Get
                Return Me.dcEccImp
            End Get
        End Property

        Public ReadOnly Property AltriCredColumn() As DataColumn
            Get
                Return Me.dcAltriCred
            End Get
        End Property

        Public ReadOnly Property AccVersColumn() As DataColumn
            Get
                Return Me.dcAccVers
            End Get
        End Property

        Public ReadOnly Property ImpEstColumn() As DataColumn
            Get
                Return Me.dcImpEst
            End Get
        End Property

        Public ReadOnly Property RecImpSosColumn() As DataColumn
            Get
                Return Me.dcRecImpSos
            End Get
        End Property

        Public ReadOnly Property TrustEsteroColumn() As DataColumn
            Get
                Return Me.dcTrustEstero
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

#End Region

#Region " Proprietà Generali "

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted whose deletion has not yet
        ''' been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access into Rows; an index outside 0 to Count - 1 raises an exception from
        ''' the collection. The cast holds because NewRowFromBuilder makes every row of this table a
        ''' _760_165Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_165Row
            Get
                Return CType(Me.Rows(index), _760_165Row)
            End Get
        End Property
#End Region

#Region " Costruttori "

        ''' <summary>
        ''' Used by the dataset's InitClass: it creates the table under the name "760_165" and
        ''' builds its columns and key at once.
        ''' </summary>
        Friend Sub New()
            MyBase.New("760_165")

            ' Creazione delle strutture della tabelle
            Call Me.InitClass()

            ' Base-class settings. The other constructor assigns the same values, so a change to
            ' one must be made to both.
            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Used by the deserialization constructor. It takes only the source table's name and
        ''' builds no columns, so the column fields stay Nothing until the dataset calls InitVars
        ''' after Merge.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "BNSTUDIO-2023"
            YearForDbUnico = "2023"
            Schema = ""

            OrdineAggiornamento = 0

            ProgramNs = "lannodor"

        End Sub

        ''' <summary>
        ''' Binds each column field by name. A name missing from Columns leaves that field Nothing,
        ''' and the matching row property then fails when read or written, so a serialized schema
        ''' must carry every column name listed here.
        ''' </summary>
        Friend Sub InitVars()

            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcRedd = MyBase.Columns("Redd")
            Me.dcFondi = MyBase.Columns("Fondi")
            Me.dcCredEstero = MyBase.Columns("CredEstero")
            Me.dcRit = MyBase.Columns("Rit")
            Me.dcEccImp = MyBase.Columns("EccImp")
            Me.dcAltriCred = MyBase.Columns("AltriCred")
            Me.dcAccVers = MyBase.Columns("AccVers")
            Me.dcImpEst = MyBase.Columns("ImpEst")
            Me.dcRecImpSos = MyBase.Columns("RecImpSos")
            Me.dcTrustEstero = MyBase.Columns("TrustEstero")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Builds the columns in the order the row class exposes them, then adds a five-column
        ''' UniqueConstraint flagged as primary key. That constraint becomes the table's PrimaryKey,
        ''' which makes its five columns non-nullable and is what FindByKey relies on.
        ''' </summary>
        Private Sub InitClass()

            'colonne
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' With MaxLength 1, setting FLAG to "AB" raises an exception instead of truncating the
            ' value; the other string columns behave the same way with their own limits.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property marks this column and the next two for code that reads
            ' ExtendedProperties; by itself it sets no constraint, since the key comes from the
            ' UniqueConstraint at the end.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)

            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 3
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)

            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcCodFis)

            ' The Int64 columns set no MaxLength and leave AllowDBNull at its default, so they
            ' accept any Int64 value or DBNull.
            Me.dcRedd = New DataColumn("Redd", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRedd)

            Me.dcFondi = New DataColumn("Fondi", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcFondi)

            Me.dcCredEstero = New DataColumn("CredEstero", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredEstero)

            Me.dcRit = New DataColumn("Rit", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRit)

            Me.dcEccImp = New DataColumn("EccImp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcEccImp)

            Me.dcAltriCred = New DataColumn("AltriCred", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAltriCred)

            Me.dcAccVers = New DataColumn("AccVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcAccVers)

            Me.dcImpEst = New DataColumn("ImpEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcImpEst)

            Me.dcRecImpSos = New DataColumn("RecImpSos", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcRecImpSos)

            Me.dcTrustEstero = New DataColumn("TrustEstero", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcTrustEstero.MaxLength = 1
            MyBase.Columns.Add(Me.dcTrustEstero)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Autoincrement from 1 in steps of 1: in a fresh, empty table the first NewRow gets 1
            ' and the next gets 2. This keeps the five-column key distinct even when the other
            ' four key columns repeat.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Non-nullable, with no default and no autoincrement, so Sys_NumDic must be assigned
            ' before the row is added, or Add_760_165Row raises a null-not-allowed exception.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            'vincoli

            MyBase.Constraints.Add(New UniqueConstraint("Uqc760_165", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

#End Region

#Region " Metodi Tabella "

        ''' <summary>
        ''' Same rebinding as the dataset's Clone: the base copies the columns, and InitVars points
        ''' the fields at the columns actually in the copy's collection.
        ''' </summary>
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_165DataTable = CType(MyBase.Clone, _760_165DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The cast holds because NewRow builds rows through NewRowFromBuilder.
        ''' </summary>
        Public Function New_760_165Row() As _760_165Row

            ' The new row is detached and gets bridator Sys_Identity value here; it joins the table
            ' only through Add_760_165Row.
            Return CType(Me.NewRow, _760_165Row)

        End Function

        ''' <summary>
        ''' Rows.Remove discards the row outright, as Delete followed by AcceptChanges does, so no
        ''' Deleted row is left for a later save to act on. The row must belong to this table.
        ''' </summary>
        Public Sub Remove_760_165Row(ByVal row As _760_165Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's checks. A repeated five-column key raises a constraint exception
        ''' while EnforceConstraints is on, a missing Sys_NumDic is rejected, and a row created by
        ''' another table is refused.
        ''' </summary>
        Public Sub Add_760_165Row(ByVal row As _760_165Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run directly over the table, yielding every entry of Rows as Object.
        ''' Deleted rows are included, and reading their fields raises an exception.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Every row the base class creates, whether by NewRow, Merge or loading, comes through
        ''' here. That is why every row is a _760_165Row and the casts in Item, FindByKey and
        ''' New_760_165Row hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_165Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use for the row arrays it creates, matching
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_165Row)
        End Function

        ''' <summary>
        ''' Finds one row by the primary key set in InitClass; values must be passed in the key's
        ''' column order, and Nothing is returned when no row matches. For example, ("A1", "B", "C",
        ''' "001", 7) finds the row whose five key columns hold exactly those values. If the table
        ''' has no primary key, as after a schema without one, Find raises an exception.
        ''' </summary>
        Public Function FindByKey(ChiavePadreDic As String, ChiavePadreCustom As String, ChiaveCustom As String, Sys_NumArc As String, Sys_Identity As Int32) As _760_165Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_165Row)
        End Function

#End Region

    End Class

#End Region

#Region "_760_165Row "

    ''' <summary>
    ''' Typed row whose properties read and write values through the base class's GetField and
    ''' SetField helpers, passing both the column object and its name. The column objects come from
    ''' the owning table's fields, so that table's InitClass or InitVars must have run.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _760_165Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Proprieta Dati della Riga "

        ''' <summary>
        ''' Each string property hands the column and its name to GetFieldString or SetField, so how
        ''' DBNull is read or written is decided in those helpers.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.FLAGColumn), Me.dt760_165.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.FLAGColumn), Value, Me.dt760_165.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.DatVarColumn), Me.dt760_165.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.DatVarColumn), Value, Me.dt760_165.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.OraVarColumn), Me.dt760_165.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.OraVarColumn), Value, Me.dt760_165.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.FlagEditColumn), Me.dt760_165.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.FlagEditColumn), Value, Me.dt760_165.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.ChiavePadreDicColumn), Me.dt760_165.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.ChiavePadreDicColumn), Value, Me.dt760_165.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.ChiavePadreCustomColumn), Me.dt760_165.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.ChiavePadreCustomColumn), Value, Me.dt760_165.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.ChiaveCustomColumn), Me.dt760_165.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.ChiaveCustomColumn), Value, Me.dt760_165.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.CodFisColumn), Me.dt760_165.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.CodFisColumn), Value, Me.dt760_165.CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain Int64 getters call GetFieldLong with bolNegative False, and the overload with
        ''' a parameter below passes the caller's flag instead, so Redd and Redd(False) return the
        ''' same value.
        ''' </summary>
        Public Property Redd() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.ReddColumn), Me.dt760_165.ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.ReddColumn), Value, Me.dt760_165.ReddColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of Redd by parameter; it differs from the plain getter only in the
        ''' flag handed to GetFieldLong.
        ''' </summary>
        Public ReadOnly Property [Redd](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.ReddColumn), Me.dt760_165.ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Fondi() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.FondiColumn), Me.dt760_165.FondiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.FondiColumn), Value, Me.dt760_165.FondiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [Fondi](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.FondiColumn), Me.dt760_165.FondiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredEstero() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.CredEsteroColumn), Me.dt760_165.CredEsteroColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.CredEsteroColumn), Value, Me.dt760_165.CredEsteroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [CredEstero](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.CredEsteroColumn), Me.dt760_165.CredEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Rit() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.RitColumn), Me.dt760_165.RitColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.RitColumn), Value, Me.dt760_165.RitColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [Rit](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.RitColumn), Me.dt760_165.RitColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property EccImp() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.EccImpColumn), Me.dt760_165.EccImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.EccImpColumn), Value, Me.dt760_165.EccImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [EccImp](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.EccImpColumn), Me.dt760_165.EccImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AltriCred() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.AltriCredColumn), Me.dt760_165.AltriCredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.AltriCredColumn), Value, Me.dt760_165.AltriCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [AltriCred](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.AltriCredColumn), Me.dt760_165.AltriCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AccVers() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.AccVersColumn), Me.dt760_165.AccVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.AccVersColumn), Value, Me.dt760_165.AccVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [AccVers](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.AccVersColumn), Me.dt760_165.AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ImpEst() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.ImpEstColumn), Me.dt760_165.ImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.ImpEstColumn), Value, Me.dt760_165.ImpEstColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property [ImpEst](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.ImpEstColumn), Me.dt760_165.ImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property RecImpSos() As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.RecImpSosColumn), Me.dt760_165.RecImpSosColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Int64)
                Me.SetField(Me(Me.dt760_165.RecImpSosColumn), Value, Me.dt760_165.RecImpSosColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like the other parameterised overloads, it has no setter; writes go through the plain
        ''' RecImpSos property.
        ''' </summary>
        Public ReadOnly Property [RecImpSos](bolNegative As Boolean) As Int64
            Get
                Return Me.GetFieldLong(Me(Me.dt760_165.RecImpSosColumn), Me.dt760_165.RecImpSosColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TrustEstero is a string column limited to one character, unlike the Int64 columns before
        ''' it.
        ''' </summary>
        Public Property TrustEstero() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.TrustEsteroColumn), Me.dt760_165.TrustEsteroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.TrustEsteroColumn), Value, Me.dt760_165.TrustEsteroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumArc is part of the five-column key, so changing it on a row already in the table
        ''' is checked against the unique key.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_165.Sys_NumArcColumn), Me.dt760_165.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_165.Sys_NumArcColumn), Value, Me.dt760_165.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled by the column's autoincrement when the row is created.
        ''' Setting it by hand to a value another row holds, with the same other four key values,
        ''' breaks the unique key.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_165.Sys_IdentityColumn), Me.dt760_165.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_165.Sys_IdentityColumn), Value, Me.dt760_165.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic must be set before the row joins the table, because its column refuses
        ''' DBNull.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return Me.GetFieldInt(Me(Me.dt760_165.Sys_NumDicColumn), Me.dt760_165.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                Me.SetField(Me(Me.dt760_165.Sys_NumDicColumn), Value, Me.dt760_165.Sys_NumDicColumn.ColumnName)
            End Set
        End Property


#End Region

#Region " Costruttori "

        ''' <summary>
        ''' Stores the owning table from the builder in dt760_165 so each property can reach its
        ''' column objects. The assignment narrows DataTable to _760_165DataTable implicitly, which
        ''' Option Strict Off permits. It succeeds when called from the typed table's
        ''' NewRowFromBuilder, where Table is that typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' ottiene un riferimento ai vari oggetti colonna
            Me.dt760_165 = Me.Table

        End Sub

        ''' <summary>
        ''' Set once in the constructor and used by every property to reach column objects; nothing
        ''' updates it afterwards.
        ''' </summary>
        Private dt760_165 As _760_165DataTable
#End Region

    End Class
#End Region

End Class
