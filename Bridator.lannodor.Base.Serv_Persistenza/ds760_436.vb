' Defines a typed ADO.NET DataSet that holds one table, "760_436", with that table's typed table
' and row classes nested inside it. The dataset either builds the table from code through
' InitClass or, when deserialized, rebuilds it from an XML schema string and then rebinds its
' cached table and column references through the InitVars methods. The table declares every column
' with its type and length limit, plus a five-column primary key, and gives typed ways to create,
' find and enumerate rows. Each row property reads or writes one column through helpers inherited
' from DataRowBase, and some setters reject codes outside a fixed list before writing. Code that
' replaces the table or its columns must call InitVars afterwards, because the typed accessors go
' through cached fields rather than looking columns up by name.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the dataset pass through .NET runtime serialization, which comes back in
''' through the protected constructor below; DebuggerStepThrough makes the debugger step over its
''' members.
''' </summary>
<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class ds760_436
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table, set by InitClass or InitVars and returned by the
    ''' _760_436 property, so it must be refreshed whenever the Tables collection changes.
    ''' </summary>
    Private dt760_436 As _760_436DataTable


    ''' <summary>
    ''' InitClass creates the table with all its columns and its key, so the fields are already
    ''' bound and no InitVars call is needed on this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When the XmlSchema entry holds a schema, the typed table is
    ''' rebuilt from it; otherwise the table is built from code, as in the parameterless
    ''' constructor. GetSerializationData runs last in both cases, so the serialized rows are loaded
    ''' into a table that already exists.
    ''' </summary>
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If Not (strSchema Is Nothing) Then
            ' A throwaway DataSet parses the schema, so the typed table can be created first and
            ' then receive its columns from the Merge below.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))

            If Not (ds.Tables("760_436") Is Nothing) Then
                ' This table constructor takes only the name from the schema table and creates no
                ' columns; the columns arrive through the Merge call below.
                Me.Tables.Add(New _760_436DataTable(ds.Tables("760_436")))
            End If

            ' The dataset name and the constraint setting are copied from the parsed schema, so
            ' the rebuilt dataset matches the serialized one.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add adds to the typed table, matched by table name, every column
            ' of the schema table that it lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Runs after Merge because only then do the named columns exist for the table's
            ' InitVars to find.
            Me.InitVars()
        Else
            ' Without a schema the dataset is built exactly as by the parameterless constructor.
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached table and bridator column fields by name. If the table is absent, the field
    ''' stays Nothing and _760_436 returns Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dt760_436 = CType(Tables("760_436"),_760_436DataTable)
        If Not (dt760_436 Is Nothing) Then
            ' The column fields must be rebound too, since on the schema path the table got its
            ' columns from Merge rather than from its own InitClass.
            dt760_436.InitVars
        End If
    End Sub

    Private Sub InitClass()
        ' EnforceConstraints True makes the table's unique key apply as soon as rows are added.
        Me.DataSetName = "ds760_436"
        Me.EnforceConstraints = True

        ' The table's parameterless constructor runs its own InitClass, so its columns and key
        ' exist before the table joins the dataset.
        dt760_436 = New _760_436DataTable()
        Me.Tables.Add(dt760_436)
    End Sub

'RIGENERA DAL EDITOR
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False tells the DataSet machinery not to persist the Tables collection as a
        ' property; the table is recreated by code instead, through InitClass or the schema path
        ' above.
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same for Relations; the dataset declares none.
        Return False
    End Function

'RIGENERA DAL EDITOR
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Matches the exact runtime type only. A table of a derived type is not returned for bridator
        ' base type.
        For Each dataobj As DataTable In Me.Tables
            ' Type objects are unique per type at run time, so this is an identity comparison. For
            ' example, GetType(_760_436DataTable) returns the table, while GetType(DataTableBase)
            ' returns Nothing.
            If Object.Equals(dataobj.GetType, objtype) Then
                Return CType(dataobj,DataTableBase)
            End If
        Next
        ' Reached when no table has exactly the requested type, including when Tables is empty.
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it matches Tables("760_436")
    ''' only while InitVars or InitClass has kept the field current.
    ''' </summary>
    Public ReadOnly Property _760_436() As _760_436DataTable
        Get
            Return Me.dt760_436
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone copies the structure without the rows and creates an instance of this
        ' runtime type, which is what the CType relies on.
        Dim cln As ds760_436 = CType(MyBase.Clone, ds760_436)

            ' The base clone holds bridator own table objects. InitVars points the cached fields at
            ' them, because otherwise they would be left unset or would not refer to the clone's
            ' tables.
            cln.InitVars
        Return cln

    End Function

''' <summary>
''' Typed table for 760_436. It owns the column definitions and the key, makes ADO.NET create
''' _760_436Row objects through the overrides below, and implements IEnumerable so that For Each
''' walks its rows.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _760_436DataTable
    Inherits DataTableBase
    Implements Collections.IEnumerable

    ''' <summary>
    ''' Cached column references, one per column, set by InitClass when the table is built from code
    ''' or by InitVars after a merge or a clone; each ...Column property returns one of them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcProvenienza As DataColumn
    Private dcCalcolo As DataColumn
    Private dcCS26_CodFisC1 As DataColumn
    Private dcCS27_Anno As DataColumn
    Private dcCS27_ImpSpesa As DataColumn
    Private dcCS27_Detraz As DataColumn
    Private dcCS27_NumRata As DataColumn
    Private dcCS27_ImpRata As DataColumn
    Private dcCS28_Anno As DataColumn
    Private dcCS28_ImpSpesa As DataColumn
    Private dcCS28_Detraz As DataColumn
    Private dcCS28_NumRata As DataColumn
    Private dcCS28_ImpRata As DataColumn
    Private dcCS27_Tipo As DataColumn
    Private dcCS28_Tipo As DataColumn
    Private dcCS27_Aliquota As DataColumn
    Private dcCS28_Aliquota As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
    Private dcCS27_AliquotaNew As DataColumn
    Private dcCS28_AliquotaNew As DataColumn

    ''' <summary>
    ''' Used by the dataset's InitClass. It builds all the columns first and then sets the
    ''' properties inherited from DataTableBase; both constructors set the same five properties and
    ''' must be kept in step.
    ''' </summary>
    Friend Sub New()
        MyBase.New("760_436")
        InitClass
        Me.NomeDatabase = "BNSTUDIO-2023"
        Me.YearForDbUnico = "2023"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Used on the deserialization path. It keeps the schema table's name but not its columns and
    ''' does not call InitClass, so the table has no columns until the dataset merges the schema in
    ''' and calls InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
        MyBase.New(table.TableName)
        Me.NomeDatabase = "BNSTUDIO-2023"
        Me.YearForDbUnico = "2023"
        Me.Schema = ""
        Me.OrdineAggiornamento = 0
        Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Binds each cached field by column name. A name that is missing from Columns yields Nothing,
    ''' so the matching ...Column property then returns Nothing.
    ''' </summary>
    Friend Sub InitVars()

        dcFLAG = Columns("FLAG")
        dcDatVar = Columns("DatVar")
        dcOraVar = Columns("OraVar")
        dcFlagEdit = Columns("FlagEdit")
        dcChiavePadreDic = Columns("ChiavePadreDic")
        dcChiavePadreCustom = Columns("ChiavePadreCustom")
        dcChiaveCustom = Columns("ChiaveCustom")
        dcProvenienza = Columns("Provenienza")
        dcCalcolo = Columns("Calcolo")
        dcCS26_CodFisC1 = Columns("CS26_CodFisC1")
        dcCS27_Anno = Columns("CS27_Anno")
        dcCS27_ImpSpesa = Columns("CS27_ImpSpesa")
        dcCS27_Detraz = Columns("CS27_Detraz")
        dcCS27_NumRata = Columns("CS27_NumRata")
        dcCS27_ImpRata = Columns("CS27_ImpRata")
        dcCS28_Anno = Columns("CS28_Anno")
        dcCS28_ImpSpesa = Columns("CS28_ImpSpesa")
        dcCS28_Detraz = Columns("CS28_Detraz")
        dcCS28_NumRata = Columns("CS28_NumRata")
        dcCS28_ImpRata = Columns("CS28_ImpRata")
        dcCS27_Tipo = Columns("CS27_Tipo")
        dcCS28_Tipo = Columns("CS28_Tipo")
        dcCS27_Aliquota = Columns("CS27_Aliquota")
        dcCS28_Aliquota = Columns("CS28_Aliquota")
        dcSys_NumArc = Columns("Sys_NumArc")
        dcSys_Identity = Columns("Sys_Identity")
        dcSys_NumDic = Columns("Sys_NumDic")
        dcCS27_AliquotaNew = Columns("CS27_AliquotaNew")
        dcCS28_AliquotaNew = Columns("CS28_AliquotaNew")
    End Sub

    ''' <summary>
    ''' Creates the columns in a fixed order, which becomes their ordinal order in the table; the
    ''' unique constraint is added last because it needs every key column to exist.
    ''' </summary>
    Private Sub InitClass()

        dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
        ' MaxLength applies to string columns: assigning a longer value throws. For example, FLAG
        ' holds one character, so DataColumn refuses "AB".
        dcFLAG.MaxLength = 1
        Columns.Add(dcFLAG)


        dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcDatVar.MaxLength = 6
        Columns.Add(dcDatVar)


        dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcOraVar.MaxLength = 4
        Columns.Add(dcOraVar)


        dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcFlagEdit.MaxLength = 1
        Columns.Add(dcFlagEdit)


        dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiavePadreDic.MaxLength = 4
        ' The PK extended property does not enforce anything by itself in ADO.NET; uniqueness
        ' comes from the constraint added at the end of InitClass.
        dcChiavePadreDic.ExtendedProperties.Add("PK", True)
        Columns.Add(dcChiavePadreDic)


        dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiavePadreCustom.MaxLength = 3
        dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
        Columns.Add(dcChiavePadreCustom)


        dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcChiaveCustom.MaxLength = 3
        dcChiaveCustom.ExtendedProperties.Add("PK", True)
        Columns.Add(dcChiaveCustom)


        ' The row setter accepts only the codes 0, 1 and 2 for this column.
        dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcProvenienza)


        ' The row setter accepts only 0 and 1 for this column.
        dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCalcolo)


        dcCS26_CodFisC1 = New DataColumn("CS26_CodFisC1", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcCS26_CodFisC1.MaxLength = 11
        Columns.Add(dcCS26_CodFisC1)


        dcCS27_Anno = New DataColumn("CS27_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcCS27_Anno.MaxLength = 4
        Columns.Add(dcCS27_Anno)


        ' The amount columns are Int64; the row class exposes each one as Long, both with and
        ' without a bolNegative argument.
        dcCS27_ImpSpesa = New DataColumn("CS27_ImpSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_ImpSpesa)


        dcCS27_Detraz = New DataColumn("CS27_Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_Detraz)


        ' No range check is applied anywhere in this file to the installment count; any Int16 is
        ' accepted.
        dcCS27_NumRata = New DataColumn("CS27_NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_NumRata)


        dcCS27_ImpRata = New DataColumn("CS27_ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_ImpRata)


        dcCS28_Anno = New DataColumn("CS28_Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcCS28_Anno.MaxLength = 4
        Columns.Add(dcCS28_Anno)


        dcCS28_ImpSpesa = New DataColumn("CS28_ImpSpesa", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_ImpSpesa)


        dcCS28_Detraz = New DataColumn("CS28_Detraz", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_Detraz)


        dcCS28_NumRata = New DataColumn("CS28_NumRata", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_NumRata)


        dcCS28_ImpRata = New DataColumn("CS28_ImpRata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_ImpRata)


        ' The row setters for both Tipo columns accept only codes 0 to 5.
        dcCS27_Tipo = New DataColumn("CS27_Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_Tipo)


        dcCS28_Tipo = New DataColumn("CS28_Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_Tipo)


        ' Unlike the AliquotaNew columns, the two Aliquota columns have no value check in their
        ' row setters.
        dcCS27_Aliquota = New DataColumn("CS27_Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_Aliquota)


        dcCS28_Aliquota = New DataColumn("CS28_Aliquota", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_Aliquota)


        dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
        dcSys_NumArc.MaxLength = 3
        Columns.Add(dcSys_NumArc)


        ' Because AutoIncrement is set, each new row gets a value without the caller's help, which
        ' satisfies AllowDBNull False: seed 1 and step 1 give 1, 2 and 3 to the first three rows
        ' created by this table instance.
        dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        dcSys_Identity.AllowDBNull = false
        dcSys_Identity.AutoIncrement = true
        dcSys_Identity.AutoIncrementSeed = 1
        dcSys_Identity.AutoIncrementStep = 1
        Columns.Add(dcSys_Identity)


        ' Non-nullable, but with no default or auto-increment, so callers must set it before
        ' Add_760_436Row; otherwise ADO.NET throws NoNullAllowedException.
        dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
        dcSys_NumDic.AllowDBNull = false
        Columns.Add(dcSys_NumDic)


        ' The row setters for both AliquotaNew columns accept only codes 0 to 3.
        dcCS27_AliquotaNew = New DataColumn("CS27_AliquotaNew", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS27_AliquotaNew)


        dcCS28_AliquotaNew = New DataColumn("CS28_AliquotaNew", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
        Columns.Add(dcCS28_AliquotaNew)
        ' The final True makes this constraint the table's primary key. That also makes the five
        ' columns non-nullable, and it is what Rows.Find uses in FindByKey. Because Sys_Identity
        ' auto-increments, two new rows that share the other four values still differ.
        Constraints.Add(New UniqueConstraint("Uqc760_436", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom,dcSys_NumArc,dcSys_Identity}, True))
    End Sub

    Public ReadOnly Property FLAGColumn() As DataColumn
        Get
            ' Each ...Column property returns its cached field, so it reflects the last InitClass
            ' or InitVars call, not a fresh lookup by name.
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

    Public ReadOnly Property ProvenienzaColumn() As DataColumn
        Get
            Return dcProvenienza
        End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As DataColumn
        Get
            Return dcCalcolo
        End Get
    End Property

    Public ReadOnly Property CS26_CodFisC1Column() As DataColumn
        Get
            Return dcCS26_CodFisC1
        End Get
    End Property

    Public ReadOnly Property CS27_AnnoColumn() As DataColumn
        Get
            Return dcCS27_Anno
        End Get
    End Property

    Public ReadOnly Property CS27_ImpSpesaColumn() As DataColumn
        Get
            Return dcCS27_ImpSpesa
        End Get
    End Property

    Public ReadOnly Property CS27_DetrazColumn() As DataColumn
        Get
            Return dcCS27_Detraz
        End Get
    End Property

    Public ReadOnly Property CS27_NumRataColumn() As DataColumn
        Get
            Return dcCS27_NumRata
        End Get
    End Property

    Public ReadOnly Property CS27_ImpRataColumn() As DataColumn
        Get
            Return dcCS27_ImpRata
        End Get
    End Property

    Public ReadOnly Property CS28_AnnoColumn() As DataColumn
        Get
            Return dcCS28_Anno
        End Get
    End Property

    Public ReadOnly Property CS28_ImpSpesaColumn() As DataColumn
        Get
            Return dcCS28_ImpSpesa
        End Get
    End Property

    Public ReadOnly Property CS28_DetrazColumn() As DataColumn
        Get
            Return dcCS28_Detraz
        End Get
    End Property

    Public ReadOnly Property CS28_NumRataColumn() As DataColumn
        Get
            Return dcCS28_NumRata
        End Get
    End Property

    Public ReadOnly Property CS28_ImpRataColumn() As DataColumn
        Get
            Return dcCS28_ImpRata
        End Get
    End Property

    Public ReadOnly Property CS27_TipoColumn() As DataColumn
        Get
            Return dcCS27_Tipo
        End Get
    End Property

    Public ReadOnly Property CS28_TipoColumn() As DataColumn
        Get
            Return dcCS28_Tipo
        End Get
    End Property

    Public ReadOnly Property CS27_AliquotaColumn() As DataColumn
        Get
            Return dcCS27_Aliquota
        End Get
    End Property

    Public ReadOnly Property CS28_AliquotaColumn() As DataColumn
        Get
            Return dcCS28_Aliquota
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

    Public ReadOnly Property CS27_AliquotaNewColumn() As DataColumn
        Get
            Return dcCS27_AliquotaNew
        End Get
    End Property

    Public ReadOnly Property CS28_AliquotaNewColumn() As DataColumn
        Get
            Return dcCS28_AliquotaNew
        End Get
    End Property

    Public ReadOnly Property Count() As Integer
        Get
              ' Count and Item give list-style access to Rows. An index outside 0 to Count-1
              ' throws from the Rows collection.
              Return Me.Rows.Count
        End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_436Row
        Get
            ' The cast holds because the rows of this table are created by NewRowFromBuilder.
            Return CType(Rows(index),_760_436Row)
        End Get
    End Property

    Public Overrides Function Clone() As DataTable
        ' MyBase.Clone builds a new instance of this table type with the same columns and no rows.
        Dim cln As _760_436DataTable = CType(MyBase.Clone, _760_436DataTable)

            ' After the base copy, the fields need not refer to the columns the clone actually
            ' holds, so InitVars rebinds them by name.
            cln.InitVars
        Return cln

    End Function

    'SETWHERE=CHIAVEPADRE=OLD KEY¦FATTIBILE=0
    Public Function New_760_436Row() As _760_436Row
        ' NewRow goes through NewRowFromBuilder, so the cast holds. The returned row is detached
        ' and already carries its auto-increment Sys_Identity; it joins the table only through
        ' Add_760_436Row.
        Return CType(Me.NewRow,_760_436Row)
    End Function

    Public Sub Remove_760_436Row(ByVal row As _760_436Row)
        ' Rows.Remove takes the row out entirely instead of marking it Deleted, so no pending
        ' delete remains in the table's changes.
        Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_436Row(ByVal row As _760_436Row)
        ' Adding checks the primary key and the non-null columns: a duplicate five-part key throws
        ' ConstraintException, and an unset Sys_NumDic throws NoNullAllowedException.
        Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
        ' Yields DataRow objects that are _760_436Row instances, so a For Each loop can declare
        ' the typed row as its variable.
        Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
        ' ADO.NET calls this for each row it creates for the table, including rows loaded by merge
        ' or deserialization, so those rows are typed as well.
        Return New _760_436Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
        ' Tells DataTable which type to use when it builds row arrays, such as the results of
        ' Select.
        Return GetType(_760_436Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String,  ByVal ChiaveCustom As string,  ByVal Sys_NumArc as string,  ByVal Sys_Identity as integer) As _760_436Row
        ' The key values must follow the constraint's column order. Rows.Find returns Nothing when
        ' nothing matches, and with Option Strict Off the DataRow result is narrowed to
        ' _760_436Row without a cast. For example, FindByKey(a, b, c, d, 7) matches only the row
        ' whose Sys_Identity is 7 and whose other four key values equal a to d.
        Return Me.Rows.Find(New Object(){ChiavePadreDic,ChiavePadreCustom,ChiaveCustom,Sys_NumArc,Sys_Identity}) 
    End Function

End Class

''' <summary>
''' Typed row. Each property reads or writes one column through the GetField and SetField helpers of
''' DataRowBase and passes the column name along; conversion and null handling live in those
''' helpers.
''' </summary>
<System.Diagnostics.DebuggerStepThrough()>  _
Public Class _760_436Row
    Inherits DataRowBase

    ''' <summary>
    ''' Owning table, cached once at construction; every property reaches its column through it.
    ''' </summary>
    Private dt760_436 As _760_436DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
        MyBase.New(rb)
        ' The builder comes from this table type's NewRowFromBuilder, so Me.Table is the typed
        ' table and the cast succeeds.
        dt760_436 = CType(Me.Table,_760_436DataTable)
    End Sub

    Public Property FLAG() As String
        Get
            ' Me(column) reads the field through the cached DataColumn, so a Nothing column field
            ' from InitVars breaks this accessor.
            Return GetFieldString(Me(dt760_436.FLAGColumn),dt760_436.FLAGColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.FLAGColumn),value,dt760_436.FLAGColumn.ColumnName)

        End Set
    End Property

    Public Property DatVar() As String
        Get
            Return GetFieldString(Me(dt760_436.DatVarColumn),dt760_436.DatVarColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.DatVarColumn),value,dt760_436.DatVarColumn.ColumnName)

        End Set
    End Property

    Public Property OraVar() As String
        Get
            Return GetFieldString(Me(dt760_436.OraVarColumn),dt760_436.OraVarColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.OraVarColumn),value,dt760_436.OraVarColumn.ColumnName)

        End Set
    End Property

    Public Property FlagEdit() As String
        Get
            Return GetFieldString(Me(dt760_436.FlagEditColumn),dt760_436.FlagEditColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.FlagEditColumn),value,dt760_436.FlagEditColumn.ColumnName)

        End Set
    End Property

    Public Property ChiavePadreDic() As String
        Get
            Return GetFieldString(Me(dt760_436.ChiavePadreDicColumn),dt760_436.ChiavePadreDicColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.ChiavePadreDicColumn),value,dt760_436.ChiavePadreDicColumn.ColumnName)

        End Set
    End Property

    Public Property ChiavePadreCustom() As String
        Get
            Return GetFieldString(Me(dt760_436.ChiavePadreCustomColumn),dt760_436.ChiavePadreCustomColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.ChiavePadreCustomColumn),value,dt760_436.ChiavePadreCustomColumn.ColumnName)

        End Set
    End Property

    Public Property ChiaveCustom() As String
        Get
            Return GetFieldString(Me(dt760_436.ChiaveCustomColumn),dt760_436.ChiaveCustomColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.ChiaveCustomColumn),value,dt760_436.ChiaveCustomColumn.ColumnName)

        End Set
    End Property

    Public Property Provenienza() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.ProvenienzaColumn),dt760_436.ProvenienzaColumn.ColumnName)
        End Get
        Set
        ' The check is a substring search for the value's text in the list. For example, 1 gives
        ' "1", which is found, so the value is written; 3 gives "3", which is not found, so a
        ' message box appears and the column keeps its previous value. A multi-digit value cannot
        ' match, because the list holds only single digits between bars.
        if (not "0|1|2".contains(CType(value,string))) then
            Msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_436",value.ToString))
            return
        end if    
        SetField(Me(dt760_436.ProvenienzaColumn),value,dt760_436.ProvenienzaColumn.ColumnName)

        End Set
    End Property

    Public Property Calcolo() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CalcoloColumn),dt760_436.CalcoloColumn.ColumnName)
        End Get
        Set
        ' Same check against 0 and 1; for example, 2 is rejected with a message box and nothing is
        ' written.
        if (not "0|1".contains(CType(value,string))) then
            Msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_436",value.ToString))
            return
        end if    
        SetField(Me(dt760_436.CalcoloColumn),value,dt760_436.CalcoloColumn.ColumnName)

        End Set
    End Property

    Public Property CS26_CodFisC1() As String
        Get
            Return GetFieldString(Me(dt760_436.CS26_CodFisC1Column),dt760_436.CS26_CodFisC1Column.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.CS26_CodFisC1Column),value,dt760_436.CS26_CodFisC1Column.ColumnName)

        End Set
    End Property

    Public Property CS27_Anno() As String
        Get
            Return GetFieldString(Me(dt760_436.CS27_AnnoColumn),dt760_436.CS27_AnnoColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.CS27_AnnoColumn),value,dt760_436.CS27_AnnoColumn.ColumnName)

        End Set
    End Property

    Public Property CS27_ImpSpesa() As long
        Get
            ' Passes False for bolNegative. The read-only overload below lets the caller choose
            ' the flag, whose handling lies in GetFieldlong.
            Return GetFieldlong(Me(dt760_436.CS27_ImpSpesaColumn),dt760_436.CS27_ImpSpesaColumn.ColumnName, false)
        End Get
        Set
            SetField(Me(dt760_436.CS27_ImpSpesaColumn),value,dt760_436.CS27_ImpSpesaColumn.ColumnName)

        End Set
    End Property


    ''' <summary>
    ''' Read-only overload of the same column. VB picks it when an argument is given, as in
    ''' row.CS27_ImpSpesa(True), and picks the writable property otherwise.
    ''' </summary>
    Public ReadOnly  Property CS27_ImpSpesa(byval bolNegative as boolean) As long
        Get
            Return GetFieldlong(Me(dt760_436.CS27_ImpSpesaColumn),dt760_436.CS27_ImpSpesaColumn.ColumnName, bolNegative)
        End Get
    End Property


    Public Property CS27_Detraz() As long
        Get
            Return GetFieldlong(Me(dt760_436.CS27_DetrazColumn),dt760_436.CS27_DetrazColumn.ColumnName, false)
        End Get
        Set
            SetField(Me(dt760_436.CS27_DetrazColumn),value,dt760_436.CS27_DetrazColumn.ColumnName)

        End Set
    End Property


    Public ReadOnly  Property CS27_Detraz(byval bolNegative as boolean) As long
        Get
            Return GetFieldlong(Me(dt760_436.CS27_DetrazColumn),dt760_436.CS27_DetrazColumn.ColumnName, bolNegative)
        End Get
    End Property


    Public Property CS27_NumRata() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS27_NumRataColumn),dt760_436.CS27_NumRataColumn.ColumnName)
        End Get
        Set
            ' Written as given, with no range check.
            SetField(Me(dt760_436.CS27_NumRataColumn),value,dt760_436.CS27_NumRataColumn.ColumnName)

        End Set
    End Property

    Public Property CS27_ImpRata() As long
        Get
            Return GetFieldlong(Me(dt760_436.CS27_ImpRataColumn),dt760_436.CS27_ImpRataColumn.ColumnName, false)
        End Get
        Set
            SetField(Me(dt760_436.CS27_ImpRataColumn),value,dt760_436.CS27_ImpRataColumn.ColumnName)

        End Set
    End Property


    Public ReadOnly  Property CS27_ImpRata(byval bolNegative as boolean) As long
        Get
            Return GetFieldlong(Me(dt760_436.CS27_ImpRataColumn),dt760_436.CS27_ImpRataColumn.ColumnName, bolNegative)
        End Get
    End Property


    Public Property CS28_Anno() As String
        Get
            Return GetFieldString(Me(dt760_436.CS28_AnnoColumn),dt760_436.CS28_AnnoColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.CS28_AnnoColumn),value,dt760_436.CS28_AnnoColumn.ColumnName)

        End Set
    End Property

    Public Property CS28_ImpSpesa() As long
        Get
            Return GetFieldlong(Me(dt760_436.CS28_ImpSpesaColumn),dt760_436.CS28_ImpSpesaColumn.ColumnName, false)
        End Get
        Set
            SetField(Me(dt760_436.CS28_ImpSpesaColumn),value,dt760_436.CS28_ImpSpesaColumn.ColumnName)

        End Set
    End Property


    Public ReadOnly  Property CS28_ImpSpesa(byval bolNegative as boolean) As long
        Get
            Return GetFieldlong(Me(dt760_436.CS28_ImpSpesaColumn),dt760_436.CS28_ImpSpesaColumn.ColumnName, bolNegative)
        End Get
    End Property


    Public Property CS28_Detraz() As long
        Get
            Return GetFieldlong(Me(dt760_436.CS28_DetrazColumn),dt760_436.CS28_DetrazColumn.ColumnName, false)
        End Get
        Set
            SetField(Me(dt760_436.CS28_DetrazColumn),value,dt760_436.CS28_DetrazColumn.ColumnName)

        End Set
    End Property


    Public ReadOnly  Property CS28_Detraz(byval bolNegative as boolean) As long
        Get
            Return GetFieldlong(Me(dt760_436.CS28_DetrazColumn),dt760_436.CS28_DetrazColumn.ColumnName, bolNegative)
        End Get
    End Property


    Public Property CS28_NumRata() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS28_NumRataColumn),dt760_436.CS28_NumRataColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.CS28_NumRataColumn),value,dt760_436.CS28_NumRataColumn.ColumnName)

        End Set
    End Property

    Public Property CS28_ImpRata() As long
        Get
            Return GetFieldlong(Me(dt760_436.CS28_ImpRataColumn),dt760_436.CS28_ImpRataColumn.ColumnName, false)
        End Get
        Set
            SetField(Me(dt760_436.CS28_ImpRataColumn),value,dt760_436.CS28_ImpRataColumn.ColumnName)

        End Set
    End Property


    Public ReadOnly  Property CS28_ImpRata(byval bolNegative as boolean) As long
        Get
            Return GetFieldlong(Me(dt760_436.CS28_ImpRataColumn),dt760_436.CS28_ImpRataColumn.ColumnName, bolNegative)
        End Get
    End Property


    Public Property CS27_Tipo() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS27_TipoColumn),dt760_436.CS27_TipoColumn.ColumnName)
        End Get
        Set
        ' Accepts 0 to 5. For example, 6 gives "6" and -1 gives "-1", neither of which is in the
        ' list, so both are rejected with a message box and no write.
        if (not "0|1|2|3|4|5".contains(CType(value,string))) then
            Msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS27_Tipo della tabella 760_436",value.ToString))
            return
        end if    
        SetField(Me(dt760_436.CS27_TipoColumn),value,dt760_436.CS27_TipoColumn.ColumnName)

        End Set
    End Property

    Public Property CS28_Tipo() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS28_TipoColumn),dt760_436.CS28_TipoColumn.ColumnName)
        End Get
        Set
        ' Same list and behaviour as CS27_Tipo.
        if (not "0|1|2|3|4|5".contains(CType(value,string))) then
            Msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS28_Tipo della tabella 760_436",value.ToString))
            return
        end if    
        SetField(Me(dt760_436.CS28_TipoColumn),value,dt760_436.CS28_TipoColumn.ColumnName)

        End Set
    End Property

    Public Property CS27_Aliquota() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS27_AliquotaColumn),dt760_436.CS27_AliquotaColumn.ColumnName)
        End Get
        Set
            ' Any Int16 is written, with no list check, unlike CS27_AliquotaNew.
            SetField(Me(dt760_436.CS27_AliquotaColumn),value,dt760_436.CS27_AliquotaColumn.ColumnName)

        End Set
    End Property

    Public Property CS28_Aliquota() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS28_AliquotaColumn),dt760_436.CS28_AliquotaColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.CS28_AliquotaColumn),value,dt760_436.CS28_AliquotaColumn.ColumnName)

        End Set
    End Property

    Public Property Sys_NumArc() As String
        Get
            Return GetFieldString(Me(dt760_436.Sys_NumArcColumn),dt760_436.Sys_NumArcColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.Sys_NumArcColumn),value,dt760_436.Sys_NumArcColumn.ColumnName)

        End Set
    End Property


    Public Property Sys_Identity() As Int32
        Get
            Return GetFieldInt(Me(dt760_436.Sys_IdentityColumn),dt760_436.Sys_IdentityColumn.ColumnName)
        End Get
        Set
            ' Setting this replaces the auto-increment value; once the row is in the table, the
            ' new value must still keep the five-column key unique or ADO.NET throws.
            SetField(Me(dt760_436.Sys_IdentityColumn),value,dt760_436.Sys_IdentityColumn.ColumnName)

        End Set
    End Property

    Public Property Sys_NumDic() As Int32
        Get
            ' The column refuses DBNull once the row is in the table, so a row added through
            ' Add_760_436Row always has a value here.
            Return GetFieldInt(Me(dt760_436.Sys_NumDicColumn),dt760_436.Sys_NumDicColumn.ColumnName)
        End Get
        Set
            SetField(Me(dt760_436.Sys_NumDicColumn),value,dt760_436.Sys_NumDicColumn.ColumnName)

        End Set
    End Property

    Public Property CS27_AliquotaNew() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS27_AliquotaNewColumn),dt760_436.CS27_AliquotaNewColumn.ColumnName)
        End Get
        Set
        ' Accepts codes 0 to 3. For example, 4 shows the message box and the column keeps bridator
        ' previous value.
        if (not "0|1|2|3".contains(CType(value,string))) then
            Msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS27_AliquotaNew della tabella 760_436",value.ToString))
            return
        end if    
        SetField(Me(dt760_436.CS27_AliquotaNewColumn),value,dt760_436.CS27_AliquotaNewColumn.ColumnName)

        End Set
    End Property

    Public Property CS28_AliquotaNew() As Int16
        Get
            Return GetFieldShort(Me(dt760_436.CS28_AliquotaNewColumn),dt760_436.CS28_AliquotaNewColumn.ColumnName)
        End Get
        Set
        ' Same 0 to 3 list and behaviour as CS27_AliquotaNew.
        if (not "0|1|2|3".contains(CType(value,string))) then
            Msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CS28_AliquotaNew della tabella 760_436",value.ToString))
            return
        end if    
        SetField(Me(dt760_436.CS28_AliquotaNewColumn),value,dt760_436.CS28_AliquotaNewColumn.ColumnName)

        End Set
    End Property


End Class

End Class
