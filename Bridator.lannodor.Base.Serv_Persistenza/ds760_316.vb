' Defines a typed DataSet that holds a single table, the typed table with twenty-five columns, and
' a typed row whose properties read and write those columns through helpers of the base row class.
' A new DataSet builds the table with InitClass, which creates every column and a five-column
' primary key. A deserialized DataSet instead rebuilds the table from the serialized schema and
' then calls InitVars, which rebinds the cached references by column or table name. The DataSet
' keeps a cached table field and the table keeps one field per column, and these must be rebound
' after any path that creates columns outside InitClass; this is why both Clone overrides call
' InitVars. Every row the table creates comes from NewRowFromBuilder, so each row can be cast to
' _760_316Row, and each row property reaches its column through the row's cached table.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable pairs with the protected constructor that takes SerializationInfo, which rebuilds
''' the instance from the stored schema and data; DebuggerStepThrough makes the debugger step over
''' this class's members.
''' </summary>
<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_316
    Inherits DataSetBase

    '*** tabelle top-level
    Private dt760_316 As _760_316DataTable

   #Region "inizializzazioni"
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Public Sub New()
      ' A fresh instance builds its own table and columns here, and InitClass assigns the cached
      ' table field as it creates the table, so InitVars is not needed on this path.
      InitClass()
    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)

      ' SerializationInfo.GetValue throws when no entry is named "XmlSchema", so the Else branch
      ' below runs only when the entry is present but holds Nothing.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
      If Not strSchema Is Nothing Then
        Dim ds As DataSet
        ds = New DataSet
        ' ReadXmlSchema gives the temporary DataSet tables and columns from the schema text alone;
        ' it holds no rows, and those are loaded by GetSerializationData at the end.
        ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
        ' The table is rebuilt through the constructor that takes a DataTable, which copies only
        ' the name and creates no columns. Bridator columns arrive with the Merge below.
        If Not ds.Tables("760_316") Is Nothing Then _
          Me.Tables.Add(New _760_316DataTable(ds.Tables("760_316")))
        ' Name and EnforceConstraints are taken from the serialized schema rather than the
        ' defaults InitClass would set, so the rebuilt set matches the one that was serialized.
        Me.DataSetName = ds.DataSetName
        Me.EnforceConstraints = ds.EnforceConstraints
        ' MissingSchemaAction.Add lets the merge create in the empty typed table every column it
        ' lacks; the source has no rows, so only the layout is carried over.
        Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
        ' InitVars must follow the Merge: before it the table has no columns, and every column
        ' field would be bound to Nothing.
        InitVars()
      Else
        ' With no schema text, the layout is built from code exactly as for a new instance.
        InitClass()
      End If
      ' This runs on both branches and only after the layout exists, because the row data read
      ' from info is loaded into the tables already present.
      GetSerializationData(info, context)

    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Friend Sub InitVars()

      'tabelle top-level
      dt760_316 = CType(Tables("760_316"), _760_316DataTable)

      ' If the schema held no table named "760_316", the cast yields Nothing, the table's InitVars
      ' is skipped, and the _760_316 property then returns Nothing.
      If Not dt760_316 Is Nothing Then dt760_316.InitVars()

    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Private Sub InitClass()

      ' EnforceConstraints True makes the table's primary key and its non-null columns checked as
      ' rows are added or changed.
      Me.DataSetName = "ds760_316"
      Me.EnforceConstraints = True

      'istanzio le tabelle top-level
      dt760_316 = New _760_316DataTable
      ' The table is created with the name "760_316", the same name InitVars looks up, so a fresh
      ' instance and a deserialized one expose the table under one name.
      Tables.Add(dt760_316)

    End Sub
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Protected Overrides Function ShouldSerializeTables() As Boolean
      ' Returning False tells designer serialization to skip the Tables collection; the table is
      ' rebuilt by the constructors instead.
      Return False
    End Function 'ShouldSerializeTables
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Protected Overrides Function ShouldSerializeRelations() As Boolean
      ' Relations are likewise left to the schema; this DataSet defines none of bridator own.
      Return False
    End Function 'ShouldSerializeRelations
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

      Dim dt As DataTable
      For Each dt In Tables
        ' The test compares exact runtime types, so a subclass of the requested type does not
        ' match; for example, GetType(_760_316DataTable) returns the one table, while
        ' GetType(DataTable) returns Nothing. The match is returned as DataTableBase by an
        ' implicit narrowing that Option Strict Off allows.
        If Object.Equals(dt.GetType, objtype) Then Return dt
      Next
      ' Reached when no table has exactly the requested type, including when the collection is
      ' empty.
      Return Nothing

    End Function
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region

#Region "tabelle top-level"
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Public ReadOnly Property _760_316() As _760_316DataTable
      Get
        ' Returns the cached field, not a lookup in Tables, so it is only as current as the last
        ' InitClass or InitVars call.
        Return dt760_316
      End Get
    End Property
#End Region

#Region "routine di utilita'"
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
    Public Overrides Function Clone() As DataSet
      ' The base Clone builds a new instance and replaces the tables that bridator constructor created.
      ' The clone's cached table field must be rebound to the table in bridator own Tables collection,
      ' which InitVars does.
      Dim objclone As ds760_316 = CType(MyBase.Clone, ds760_316)
      objclone.InitVars()
      Return objclone
    End Function
    '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region

    
   ''' <summary>
   ''' Implements IEnumerable over Rows, so For Each on the table yields its rows in collection
   ''' order.
   ''' </summary>
   <DebuggerStepThrough()> _
   Public Class _760_316DataTable

      Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
      Implements System.Collections.IEnumerable
      #Region "costanti e variabili di modulo"
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Private dcFLAG As DataColumn
      ''' <summary>
      ''' Each column field is set either by InitClass, which creates the column, or by InitVars,
      ''' which finds it by name; a field stays Nothing if neither has run or if the column was
      ''' missing when InitVars ran.
      ''' </summary>
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcChiaveMov As DataColumn
      Private dcCalcolo As DataColumn
      Private dcDenomDip As DataColumn
      Private dcDatPart As DataColumn
      Private dcDatArr As DataColumn
      Private dcNumGG As DataColumn
      Private dcEstremiDoc As DataColumn
      Private dcDenomCli As DataColumn
      Private dcCodComDest As DataColumn
      Private dcComDest As DataColumn
      Private dcProDest As DataColumn
      Private dcCapDest As DataColumn
      Private dcIndDest As DataColumn
      Private dcTipo As DataColumn
      Private dcProvenienza As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region

        #Region "costruttori"
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Friend Sub New()
            ' The name passed here must stay "760_316", because the DataSet finds its table by
            ' that name in InitVars and in the deserialization constructor.
            MyBase.New("760_316")
            ' InitClass runs before the properties below are assigned, so the columns and key
            ' exist as soon as this constructor returns.
            InitClass()

            ' Proprieta originali definite nella maschera
            ' MASKDICTIONARYPROPERTY: NomeDatabase=TELROTRO-2023
            ' MASKDICTIONARYPROPERTY: YearForDbUnico=2023
            ' MASKDICTIONARYPROPERTY: Schema=
            ' MASKDICTIONARYPROPERTY: OrdineAggiornamento=0
            ' MASKDICTIONARYPROPERTY: ProgramNS=lannodor

            Me.NomeDatabase = "TELROTRO-2023"
            ' The other constructor assigns the same five values, so a change to one list must be
            ' made in both.
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"
        End Sub
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Friend Sub New(ByVal table As DataTable)
            ' This constructor does not call InitClass, so the table has no columns and no primary
            ' key until the caller supplies them and calls InitVars; any typed row property used
            ' before that fails on a Nothing column.
            MyBase.New(table.TableName)

            ' Proprieta originali definite nella maschera
            ' MASKDICTIONARYPROPERTY: NomeDatabase=TELROTRO-2023
            ' MASKDICTIONARYPROPERTY: YearForDbUnico=2023
            ' MASKDICTIONARYPROPERTY: Schema=
            ' MASKDICTIONARYPROPERTY: OrdineAggiornamento=0
            ' MASKDICTIONARYPROPERTY: ProgramNS=lannodor

            Me.NomeDatabase = "TELROTRO-2023"
            Me.YearForDbUnico = "2023"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "lannodor"

        End Sub
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Friend Sub InitVars()

         ' Columns(name) returns Nothing for a missing name, so each name here must match the one
         ' given in InitClass or in the serialized schema.
         dcFLAG = Columns("FLAG")
         dcDatVar = Columns("DatVar")
         dcOraVar = Columns("OraVar")
         dcFlagEdit = Columns("FlagEdit")
         dcChiavePadreDic = Columns("ChiavePadreDic")
         dcChiavePadreCustom = Columns("ChiavePadreCustom")
         dcChiaveCustom = Columns("ChiaveCustom")
         dcChiaveMov = Columns("ChiaveMov")
         dcCalcolo = Columns("Calcolo")
         dcDenomDip = Columns("DenomDip")
         dcDatPart = Columns("DatPart")
         dcDatArr = Columns("DatArr")
         dcNumGG = Columns("NumGG")
         dcEstremiDoc = Columns("EstremiDoc")
         dcDenomCli = Columns("DenomCli")
         dcCodComDest = Columns("CodComDest")
         dcComDest = Columns("ComDest")
         dcProDest = Columns("ProDest")
         dcCapDest = Columns("CapDest")
         dcIndDest = Columns("IndDest")
         dcTipo = Columns("Tipo")
         dcProvenienza = Columns("Provenienza")
         dcSys_NumArc = Columns("Sys_NumArc")
         dcSys_Identity = Columns("Sys_Identity")
         dcSys_NumDic = Columns("Sys_NumDic")

      End Sub
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Private Sub InitClass()

         '_760_316
         dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
         ' For string columns, DataColumn enforces MaxLength on assignment. Here a two-character
         ' value throws ArgumentException; the same holds for every string column below at bridator own
         ' length.
         dcFLAG.MaxLength = 1
         ' The order of the Columns.Add calls sets each column's ordinal, so ItemArray and any
         ' positional access follow this order, starting with FLAG at 0.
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
         ' The "PK" entry is stored only as an extended property of the column; the table's key is
         ' defined solely by the UniqueConstraint added at the end of InitClass.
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
         dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcChiaveMov.MaxLength = 4
         dcChiaveMov.ExtendedProperties.Add("PK", True)
         Columns.Add(dcChiaveMov)
         ' An Int16 column has no MaxLength; values from -32768 to 32767 fit, and the row setter
         ' for this column narrows them further to 0 and 1.
         dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         Columns.Add(dcCalcolo)
         dcDenomDip = New DataColumn("DenomDip", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcDenomDip.MaxLength = 60
         ' DenomDip carries the "PK" marker, but it is not among the five columns of the
         ' constraint below, so duplicate values here do not violate the key.
         dcDenomDip.ExtendedProperties.Add("PK", True)
         Columns.Add(dcDenomDip)
         dcDatPart = New DataColumn("DatPart", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcDatPart.MaxLength = 8
         Columns.Add(dcDatPart)
         dcDatArr = New DataColumn("DatArr", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcDatArr.MaxLength = 8
         Columns.Add(dcDatArr)
         ' The NumGG setter has no value check, so any Int16 is stored.
         dcNumGG = New DataColumn("NumGG", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         Columns.Add(dcNumGG)
         dcEstremiDoc = New DataColumn("EstremiDoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcEstremiDoc.MaxLength = 10
         Columns.Add(dcEstremiDoc)
         dcDenomCli = New DataColumn("DenomCli", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcDenomCli.MaxLength = 60
         Columns.Add(dcDenomCli)
         dcCodComDest = New DataColumn("CodComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcCodComDest.MaxLength = 4
         Columns.Add(dcCodComDest)
         dcComDest = New DataColumn("ComDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcComDest.MaxLength = 28
         Columns.Add(dcComDest)
         dcProDest = New DataColumn("ProDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcProDest.MaxLength = 2
         Columns.Add(dcProDest)
         dcCapDest = New DataColumn("CapDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcCapDest.MaxLength = 5
         Columns.Add(dcCapDest)
         dcIndDest = New DataColumn("IndDest", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcIndDest.MaxLength = 30
         Columns.Add(dcIndDest)
         dcTipo = New DataColumn("Tipo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         Columns.Add(dcTipo)
         dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         Columns.Add(dcProvenienza)
         dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         ' Sys_NumArc is the fifth key column, so its value, up to 3 characters, takes part in
         ' every uniqueness check and in FindByKey.
         dcSys_NumArc.MaxLength = 3
         Columns.Add(dcSys_NumArc)
         dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         dcSys_Identity.AllowDBNull = False
         ' Auto-increment values are handed out as rows are created from the table: with seed 1
         ' and step 1, three calls to New_760_316Row give 1, 2 and 3, even if one of those rows is
         ' never added.
         dcSys_Identity.AutoIncrement = True
         dcSys_Identity.AutoIncrementSeed = 1
         dcSys_Identity.AutoIncrementStep = 1
         Columns.Add(dcSys_Identity)
         dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         ' This column has no default and no auto-increment, so a row must have Sys_NumDic set
         ' before it is added; with constraints enforced, adding a row that leaves it null throws.
         dcSys_NumDic.AllowDBNull = False
         Columns.Add(dcSys_NumDic)

         ' The final True makes these five columns the table's PrimaryKey, which also makes them
         ' non-nullable and gives Rows.Find its key. For example, adding a second row whose
         ' ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov and Sys_NumArc all equal
         ' those of an existing row throws ConstraintException.
         Constraints.Add(New UniqueConstraint("Uqc760_316", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))

      End Sub
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region

      ''' <summary>
      ''' Each Column property returns the cached field, so it returns Nothing in the same cases as
      ''' the field, and the row properties use these accessors to reach their columns.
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

      Public ReadOnly Property ChiaveMovColumn() As DataColumn
         Get
            Return dcChiaveMov
         End Get
      End Property

      Public ReadOnly Property CalcoloColumn() As DataColumn
         Get
            Return dcCalcolo
         End Get
      End Property

      Public ReadOnly Property DenomDipColumn() As DataColumn
         Get
            Return dcDenomDip
         End Get
      End Property

      Public ReadOnly Property DatPartColumn() As DataColumn
         Get
            Return dcDatPart
         End Get
      End Property

      Public ReadOnly Property DatArrColumn() As DataColumn
         Get
            Return dcDatArr
         End Get
      End Property

      Public ReadOnly Property NumGGColumn() As DataColumn
         Get
            Return dcNumGG
         End Get
      End Property

      Public ReadOnly Property EstremiDocColumn() As DataColumn
         Get
            Return dcEstremiDoc
         End Get
      End Property

      Public ReadOnly Property DenomCliColumn() As DataColumn
         Get
            Return dcDenomCli
         End Get
      End Property

      Public ReadOnly Property CodComDestColumn() As DataColumn
         Get
            Return dcCodComDest
         End Get
      End Property

      Public ReadOnly Property ComDestColumn() As DataColumn
         Get
            Return dcComDest
         End Get
      End Property

      Public ReadOnly Property ProDestColumn() As DataColumn
         Get
            Return dcProDest
         End Get
      End Property

      Public ReadOnly Property CapDestColumn() As DataColumn
         Get
            Return dcCapDest
         End Get
      End Property

      Public ReadOnly Property IndDestColumn() As DataColumn
         Get
            Return dcIndDest
         End Get
      End Property

      Public ReadOnly Property TipoColumn() As DataColumn
         Get
            Return dcTipo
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

        #Region "collezione"
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges removes them; for
                ' example, three rows with one deleted still give Count 3.
                Return Rows.Count
            End Get
        End Property
        '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_316Row
            Get
                ' An index outside 0 to Count - 1 throws. A Deleted row is still returned, but
                ' reading bridator fields throws.
                Return CType(Rows(index), _760_316Row)
            End Get
        End Property
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region

#Region "routine di utilita'"
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Overrides Function Clone() As DataTable
         ' The base Clone creates the table through bridator constructor, discards those columns and
         ' copies this table's layout. InitVars rebinds the column fields to the copied columns;
         ' without it the typed row properties would address columns the clone does not hold.
         Dim objclone As _760_316DataTable = CType(MyBase.Clone, _760_316DataTable)
         objclone.InitVars()
         Return objclone
      End Function

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Function New_760_316Row() As _760_316Row
         ' NewRow goes through NewRowFromBuilder below, so the cast always succeeds. The row is
         ' detached until Add_760_316Row and already holds its Sys_Identity value.
         Return CType(NewRow(), _760_316Row)
      End Function
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Sub Remove_760_316Row(ByVal row As _760_316Row)
         ' Rows.Remove takes the row out at once without leaving a Deleted row behind, so no
         ' pending delete is recorded for it; a row that does not belong to this table makes the
         ' call throw.
         Rows.Remove(row)
      End Sub
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Sub Add_760_316Row(ByVal row As _760_316Row)
         ' Adding checks the primary key and the non-null columns while constraints are enforced;
         ' a row created by another table, or one already added, makes the call throw.
         Rows.Add(row)
      End Sub
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         ' The enumerator yields DataRow objects, and each can be cast to _760_316Row because
         ' every row of this table is built by NewRowFromBuilder.
         Return Rows.GetEnumerator()
      End Function
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         ' DataTable calls this override whenever it creates a row, whether through NewRow, a
         ' Merge or a load of data, and this is what makes every row typed.
         Return New _760_316Row(builder)
      End Function
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Protected Overrides Function GetRowType() As System.Type
         ' DataTable uses this type when it builds arrays of rows, so such arrays hold _760_316Row
         ' elements.
         Return GetType(_760_316Row)
      End Function
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String,ByVal Sys_NumArc As String) As _760_316Row
        ' The values must be given in the PrimaryKey order set in InitClass. If no row matches,
        ' Find returns Nothing; if the table has no primary key, as after the DataTable
        ' constructor with a schema lacking the constraint, Find throws
        ' MissingPrimaryKeyException.
        Return CType(Rows.Find(New Object () {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov,Sys_NumArc}), _760_316Row)
      End Function
      '//////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
#End Region

   End Class


   ''' <summary>
   ''' A typed row that reaches each of its columns through its table's column fields and passes
   ''' values to read and write helpers of DataRowBase.
   ''' </summary>
   <DebuggerStepThrough()> _
   Public Class _760_316Row

      Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

      Private dt760_316 As _760_316DataTable
      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Friend Sub New(ByVal rb As DataRowBuilder)
         ' DataTable supplies the builder when it creates a row, so Table is already set here and
         ' the cast below refers to the table that owns the row.
         MyBase.New(rb)
         ' The row keeps bridator own table so that each property can reach bridator column without looking
         ' it up by name.
         dt760_316 = CType(Table, _760_316DataTable)

      End Sub
      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property FLAG() As String
         Get
            ' The raw value, which may be DBNull, is passed to the base helper together with the
            ' column name, so what a null becomes on reading is settled by GetFieldString.
            Return GetFieldString(Me(dt760_316.FLAGColumn), dt760_316.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            ' The first argument is the row indexer, which is a property; if SetField takes that
            ' parameter ByRef, VB copies the value in and writes it back to the row after the
            ' call.
            SetField(Me(dt760_316.FLAGColumn), Value, dt760_316.FLAGColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property DatVar() As String
         Get
            Return GetFieldString(Me(dt760_316.DatVarColumn), dt760_316.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.DatVarColumn), Value, dt760_316.DatVarColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property OraVar() As String
         Get
            Return GetFieldString(Me(dt760_316.OraVarColumn), dt760_316.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.OraVarColumn), Value, dt760_316.OraVarColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property FlagEdit() As String
         Get
            Return GetFieldString(Me(dt760_316.FlagEditColumn), dt760_316.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.FlagEditColumn), Value, dt760_316.FlagEditColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property ChiavePadreDic() As String
         Get
            Return GetFieldString(Me(dt760_316.ChiavePadreDicColumn), dt760_316.ChiavePadreDicColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.ChiavePadreDicColumn), Value, dt760_316.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property ChiavePadreCustom() As String
         Get
            Return GetFieldString(Me(dt760_316.ChiavePadreCustomColumn), dt760_316.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.ChiavePadreCustomColumn), Value, dt760_316.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property ChiaveCustom() As String
         Get
            Return GetFieldString(Me(dt760_316.ChiaveCustomColumn), dt760_316.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.ChiaveCustomColumn), Value, dt760_316.ChiaveCustomColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property ChiaveMov() As String
         Get
            Return GetFieldString(Me(dt760_316.ChiaveMovColumn), dt760_316.ChiaveMovColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.ChiaveMovColumn), Value, dt760_316.ChiaveMovColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property Calcolo() As Int16
         Get
            ' GetFieldShort receives the raw value and the column name, and it alone settles what
            ' a null Calcolo reads as.
            Return GetFieldShort(Me(dt760_316.CalcoloColumn), dt760_316.CalcoloColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            ' The check is a substring test on the text "0|1", not a list lookup. An Int16 never
            ' formats with "|", and a negative value starts with "-", so only 0 and 1 pass; 10
            ' fails because "10" does not occur in "0|1". If a choice like 12 is ever added, bridator
            ' digits become substrings too, so "0|12" would also accept 1 and 2.
            If Not "0|1".Contains(Value.ToString()) Then
               'Messaggio d'errore'
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_316", Value.ToString()))
            Else
               ' Reached only for 0 or 1; a rejected value shows the message above and the setter
               ' returns normally, leaving the field as it was.
               SetField(Me(dt760_316.CalcoloColumn), Value, dt760_316.CalcoloColumn.ColumnName)
            End If
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property DenomDip() As String
         Get
            Return GetFieldString(Me(dt760_316.DenomDipColumn), dt760_316.DenomDipColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            ' The value must fit the 60-character limit, and since the column is not in the key,
            ' duplicates are accepted.
            SetField(Me(dt760_316.DenomDipColumn), Value, dt760_316.DenomDipColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property DatPart() As String
         Get
            Return GetFieldString(Me(dt760_316.DatPartColumn), dt760_316.DatPartColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.DatPartColumn), Value, dt760_316.DatPartColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property DatArr() As String
         Get
            Return GetFieldString(Me(dt760_316.DatArrColumn), dt760_316.DatArrColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.DatArrColumn), Value, dt760_316.DatArrColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property NumGG() As Int16
         Get
            Return GetFieldShort(Me(dt760_316.NumGGColumn), dt760_316.NumGGColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            ' Any Int16 is written without a check, unlike Calcolo and Tipo.
            SetField(Me(dt760_316.NumGGColumn), Value, dt760_316.NumGGColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property EstremiDoc() As String
         Get
            Return GetFieldString(Me(dt760_316.EstremiDocColumn), dt760_316.EstremiDocColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.EstremiDocColumn), Value, dt760_316.EstremiDocColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property DenomCli() As String
         Get
            Return GetFieldString(Me(dt760_316.DenomCliColumn), dt760_316.DenomCliColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.DenomCliColumn), Value, dt760_316.DenomCliColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property CodComDest() As String
         Get
            Return GetFieldString(Me(dt760_316.CodComDestColumn), dt760_316.CodComDestColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.CodComDestColumn), Value, dt760_316.CodComDestColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property ComDest() As String
         Get
            Return GetFieldString(Me(dt760_316.ComDestColumn), dt760_316.ComDestColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.ComDestColumn), Value, dt760_316.ComDestColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property ProDest() As String
         Get
            Return GetFieldString(Me(dt760_316.ProDestColumn), dt760_316.ProDestColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.ProDestColumn), Value, dt760_316.ProDestColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property CapDest() As String
         Get
            Return GetFieldString(Me(dt760_316.CapDestColumn), dt760_316.CapDestColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.CapDestColumn), Value, dt760_316.CapDestColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property IndDest() As String
         Get
            Return GetFieldString(Me(dt760_316.IndDestColumn), dt760_316.IndDestColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_316.IndDestColumn), Value, dt760_316.IndDestColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property Tipo() As Int16
         Get
            Return GetFieldShort(Me(dt760_316.TipoColumn), dt760_316.TipoColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            ' The same substring test as in Calcolo: 0, 1 and 2 pass, while 3 fails because "3" is
            ' not in "0|1|2", 12 fails because "12" is not in it, and -1 fails on its "-".
            If Not "0|1|2".Contains(Value.ToString()) Then
               'Messaggio d'errore'
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_316", Value.ToString()))
            Else
               ' A rejected value leaves Tipo unchanged, and the setter returns without an
               ' exception after the message.
               SetField(Me(dt760_316.TipoColumn), Value, dt760_316.TipoColumn.ColumnName)
            End If
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property Provenienza() As Int16
         Get
            Return GetFieldShort(Me(dt760_316.ProvenienzaColumn), dt760_316.ProvenienzaColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            ' No check is applied, so any Int16 is stored.
            SetField(Me(dt760_316.ProvenienzaColumn), Value, dt760_316.ProvenienzaColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property Sys_NumArc() As String
         Get
            Return GetFieldString(Me(dt760_316.Sys_NumArcColumn), dt760_316.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            ' Sys_NumArc is a key column, so on a row already in the table a new value that
            ' duplicates another row's key throws as soon as it is written while constraints are
            ' enforced.
            SetField(Me(dt760_316.Sys_NumArcColumn), Value, dt760_316.Sys_NumArcColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property Sys_Identity() As Integer
         Get
            ' The value was assigned by auto-increment when the row was created from the table,
            ' unless the setter below replaced it.
            Return GetFieldInt(Me(dt760_316.Sys_IdentityColumn), dt760_316.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            ' Writing here replaces the auto-increment value, and since Sys_Identity belongs to no
            ' constraint, two rows may end up with the same number.
            SetField(Me(dt760_316.Sys_IdentityColumn), Value, dt760_316.Sys_IdentityColumn.ColumnName)
         End Set
      End Property

      '/////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
      Public Property Sys_NumDic() As Integer
         Get
            Return GetFieldInt(Me(dt760_316.Sys_NumDicColumn), dt760_316.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            ' This setter is the only way this code gives the required Sys_NumDic a value, so it
            ' must run before the row is added.
            SetField(Me(dt760_316.Sys_NumDicColumn), Value, dt760_316.Sys_NumDicColumn.ColumnName)
         End Set
      End Property
   End Class

End Class
