' Defines a typed DataSet that holds one table, "760_082", with 25 columns, and a typed row class
' whose properties read and write those columns. The dataset gets its schema from code on a normal
' construction, or from the XML schema stored with it on deserialization. The table class caches
' one DataColumn field per column, and each row caches its owning typed table and reaches every
' column through those fields. Any path that creates tables other than the table's own InitClass
' (deserialization, Clone) must call InitVars afterwards, or the cached fields stay empty or point
' at other objects.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' DebuggerStepThrough makes the debugger step over this code. Serializable lets the dataset go
''' through the serialization constructor below.
''' </summary>
<System.Diagnostics.DebuggerStepThrough, Serializable()> Public Class ds760_082
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " Variabili private "

  'N.B.: "dt*****" = data table di nome "*****" appartenente al dataset
  Private dt760_082 As _760_082DataTable
#End Region


#Region " Costruttori "

  ''' <summary>
  ''' A new instance builds the table and bridator columns from code; it does not read a schema.
  ''' </summary>
  Public Sub New()
    ' InitClass both adds the table and stores it in the cached field, so this path needs no
    ' InitVars call.
    InitClass()
  End Sub

  'costruttore per la Serializzazione
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

    ' GetValue throws if the "XmlSchema" entry is absent. When the entry exists but holds Nothing,
    ' the Else branch builds the schema from code instead.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ' Only the schema is read into a throwaway dataset, which holds no rows. Its tables, columns
      ' and constraints are then merged into this instance.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' The typed table is added empty and before the Merge. Merge then fills this instance and
      ' bridator columns by table name; otherwise it would add a plain DataTable, and the casts in
      ' InitVars and in the row class would fail.
      If (Not (ds.Tables("760_082")) Is Nothing) Then Me.Tables.Add(New _760_082DataTable(ds.Tables("760_082")))
      ' Name and constraint setting are copied from the stored schema, so a round trip keeps them
      ' even if they were changed after construction.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' With preserveChanges False and MissingSchemaAction.Add, any table or column found in the
      ' schema but absent here is added instead of dropped.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must run after Merge, because only then does the typed table have columns to bind
      ' its cached fields to.
      InitVars()
    Else
      InitClass()
    End If
    ' Runs on both branches, after the table is in place.
    GetSerializationData(info, context)

  End Sub


  ''' <summary>
  ''' Rebinds the cached table field, then the table's column fields, by name. It is used after
  ''' deserialization and after Clone, where the tables are not the ones InitClass created.
  ''' </summary>
  Friend Sub InitVars()

    ' The name lookup returns Nothing when the schema had no "760_082" table. A table of another
    ' type here makes the cast throw.
    dt760_082 = CType(Me.Tables("760_082"), _760_082DataTable)
    ' The guard keeps a dataset without this table usable; the _760_082 property then returns
    ' Nothing.
    If Not (dt760_082 Is Nothing) Then dt760_082.InitVars()

  End Sub

  Private Sub InitClass()

    Me.DataSetName = "ds760_082"
    ' With constraints on, the six-column key on the table is checked on every add and change, not
    ' only when constraints are switched back on.
    Me.EnforceConstraints = True
    dt760_082 = New _760_082DataTable
    Tables.Add(dt760_082)

  End Sub

  ''' <summary>
  ''' The tables are rebuilt from the stored schema in the serialization constructor, so the
  ''' Tables property is not serialized on bridator own.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' With False, Tables is not serialized as a property of its own.
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    ' The code defines no relations, and the serialization constructor restores schema only
    ' through the stored XML schema, so Relations is kept out as well.
    Return False
  End Function

  ''' <summary>
  ''' Returns the first table whose runtime type equals the given type exactly, or Nothing when none
  ''' does.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

    For Each objtable As DataTable In Me.Tables
      ' The test is exact type equality, not assignability. GetType(_760_082DataTable) finds the
      ' table, while GetType(DataTableBase) finds nothing, because no table's runtime type is the
      ' base class itself.
      If Equals(objtable.GetType, objtype) Then
        ' If the caller passes a type that matches a table but does not derive from DataTableBase,
        ' this cast throws instead of returning Nothing.
        Return CType(objtable, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

#End Region

#Region " Tabelle e colonne "

  ''' <summary>
  ''' Returns the cached field rather than searching Tables, so it is only correct once InitClass or
  ''' InitVars has run.
  ''' </summary>
  Public ReadOnly Property _760_082() As _760_082DataTable
    Get
      Return dt760_082
    End Get
  End Property

#End Region

#Region " Clone "

  Public Overrides Function Clone() As System.Data.DataSet

    ' The base Clone copies schema but not rows into a new ds760_082.
    Dim cln As ds760_082 = CType(MyBase.Clone, ds760_082)
    ' InitVars rebinds the clone's cached field to the table that is actually in the clone's
    ' Tables collection.
    cln.InitVars()
    Return cln

  End Function
#End Region

  ''' <summary>
  ''' Typed table for "760_082". Bridator primary key is the six columns in the constraint at the end
  ''' of InitClass, and Sys_Identity is generated on add.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_082DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Colonne "

    ''' <summary>
    ''' One field per column, bound by InitClass when the table is built in code and by InitVars
    ''' otherwise. Every typed row property and every Column property reads these fields.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiavePadreMov As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcKeyCodFis As DataColumn
    Private dcCodAna As DataColumn
    Private dcDatVarAna As DataColumn
    Private dcOraVarAna As DataColumn
    Private dcCodFis As DataColumn
    Private dcCognome As DataColumn
    Private dcNome As DataColumn
    Private dcSesso As DataColumn
    Private dcDatNas As DataColumn
    Private dcCodComNas As DataColumn
    Private dcComNas As DataColumn
    Private dcProNas As DataColumn
    Private dcImpAcq As DataColumn
    Private dcCodEst As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

#End Region

#Region " Costruttori "

    Friend Sub New()

      MyBase.New("760_082")
      InitClass()

      ' The same five settings are repeated in the other constructor, so a table rebuilt from a
      ' schema carries the same values as one built in code. A change must be made in both places.
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"

    End Sub

    Friend Sub New(ByVal table As DataTable)

      ' Only the name is taken from the argument. InitClass is not called, so the table starts
      ' with no columns and gets them from the dataset's Merge.
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"

    End Sub

    ''' <summary>
    ''' Columns(name) returns Nothing for a column missing from the schema. The field then stays
    ''' Nothing, and the row property for that column fails on use.
    ''' </summary>
    Friend Sub InitVars()

      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiavePadreMov = Columns("ChiavePadreMov")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcKeyCodFis = Columns("KeyCodFis")
      dcCodAna = Columns("CodAna")
      dcDatVarAna = Columns("DatVarAna")
      dcOraVarAna = Columns("OraVarAna")
      dcCodFis = Columns("CodFis")
      dcCognome = Columns("Cognome")
      dcNome = Columns("Nome")
      dcSesso = Columns("Sesso")
      dcDatNas = Columns("DatNas")
      dcCodComNas = Columns("CodComNas")
      dcComNas = Columns("ComNas")
      dcProNas = Columns("ProNas")
      dcImpAcq = Columns("ImpAcq")
      dcCodEst = Columns("CodEst")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")

    End Sub

    Private Sub InitClass()

      ' MappingType.Element writes each column as an XML element when the dataset is written as
      ' XML.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced when a value is stored in the cell. For example, storing "AB" here
      ' (2 characters) is rejected because the limit is 1.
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
      ' The "PK" entry is only metadata in ExtendedProperties for code that reads it. The
      ' DataTable primary key comes only from the constraint at the end of InitClass.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      dcChiavePadreMov = New DataColumn("ChiavePadreMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreMov.MaxLength = 4
      dcChiavePadreMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreMov)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      dcKeyCodFis = New DataColumn("KeyCodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcKeyCodFis.MaxLength = 16
      dcKeyCodFis.ExtendedProperties.Add("PK", True)
      Columns.Add(dcKeyCodFis)

      dcCodAna = New DataColumn("CodAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodAna.MaxLength = 12
      dcCodAna.ExtendedProperties.Add("PK", True)
      Columns.Add(dcCodAna)

      dcDatVarAna = New DataColumn("DatVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVarAna.MaxLength = 8
      Columns.Add(dcDatVarAna)

      dcOraVarAna = New DataColumn("OraVarAna", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVarAna.MaxLength = 6
      Columns.Add(dcOraVarAna)

      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 16
      Columns.Add(dcCodFis)

      dcCognome = New DataColumn("Cognome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCognome.MaxLength = 40
      Columns.Add(dcCognome)

      dcNome = New DataColumn("Nome", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcNome.MaxLength = 18
      Columns.Add(dcNome)

      dcSesso = New DataColumn("Sesso", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSesso.MaxLength = 1
      Columns.Add(dcSesso)

      dcDatNas = New DataColumn("DatNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatNas.MaxLength = 8
      Columns.Add(dcDatNas)

      dcCodComNas = New DataColumn("CodComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodComNas.MaxLength = 4
      Columns.Add(dcCodComNas)

      dcComNas = New DataColumn("ComNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcComNas.MaxLength = 28
      Columns.Add(dcComNas)

      dcProNas = New DataColumn("ProNas", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcProNas.MaxLength = 2
      Columns.Add(dcProNas)

      ' This is the one Int64 column. MaxLength applies only to string columns, so none is set.
      dcImpAcq = New DataColumn("ImpAcq", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcImpAcq)

      dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodEst.MaxLength = 3
      Columns.Add(dcCodEst)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, new rows get 1, 2, 3 and so on. Together with the other key
      ' columns, this keeps each new row's key distinct within one table instance.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' This column is non-null but has no default or auto value. A row must have Sys_NumDic set
      ' before it is added, or the add throws.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)


      ' The True argument makes these six columns the primary key, which also makes each of them
      ' non-null. The column order here is the order FindByKey passes bridator values. A second row
      ' with the same six values is rejected while EnforceConstraints is on.
      Constraints.Add(New UniqueConstraint("Uqc760_082", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub
#End Region

#Region " Properties "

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

    Public ReadOnly Property ChiavePadreMovColumn() As DataColumn
      Get
        Return dcChiavePadreMov
      End Get
    End Property

    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    Public ReadOnly Property KeyCodFisColumn() As DataColumn
      Get
        Return dcKeyCodFis
      End Get
    End Property

    Public ReadOnly Property CodAnaColumn() As DataColumn
      Get
        Return dcCodAna
      End Get
    End Property

    Public ReadOnly Property DatVarAnaColumn() As DataColumn
      Get
        Return dcDatVarAna
      End Get
    End Property

    Public ReadOnly Property OraVarAnaColumn() As DataColumn
      Get
        Return dcOraVarAna
      End Get
    End Property

    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property

    Public ReadOnly Property CognomeColumn() As DataColumn
      Get
        Return dcCognome
      End Get
    End Property

    Public ReadOnly Property NomeColumn() As DataColumn
      Get
        Return dcNome
      End Get
    End Property

    Public ReadOnly Property SessoColumn() As DataColumn
      Get
        Return dcSesso
      End Get
    End Property

    Public ReadOnly Property DatNasColumn() As DataColumn
      Get
        Return dcDatNas
      End Get
    End Property

    Public ReadOnly Property CodComNasColumn() As DataColumn
      Get
        Return dcCodComNas
      End Get
    End Property

    Public ReadOnly Property ComNasColumn() As DataColumn
      Get
        Return dcComNas
      End Get
    End Property

    Public ReadOnly Property ProNasColumn() As DataColumn
      Get
        Return dcProNas
      End Get
    End Property

    Public ReadOnly Property ImpAcqColumn() As DataColumn
      Get
        Return dcImpAcq
      End Get
    End Property

    Public ReadOnly Property CodEstColumn() As DataColumn
      Get
        Return dcCodEst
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
    ''' Rows.Count includes rows marked Deleted that are still awaiting AcceptChanges, so this can
    ''' exceed the number of live rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Indexes Rows directly, so an index outside 0 to Count - 1 throws, and a Deleted row can be
    ''' returned.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_082Row
      Get
        Return CType(Rows(index), _760_082Row)
      End Get
    End Property

#End Region

    Public Overrides Function Clone() As System.Data.DataTable

      ' The base Clone copies columns and constraints into a new instance of this type, but the
      ' column fields of that instance do not refer to the copied columns until InitVars binds
      ' them by name.
      Dim cln As _760_082DataTable = CType(MyBase.Clone, _760_082DataTable)
      cln.InitVars()
      Return cln

    End Function


#Region " New..Row, Remove..Row, Add..Row "

    ''' <summary>
    ''' The row is created through NewRowFromBuilder, so it is typed. It stays detached until
    ''' Add_760_082Row, and no constraint is checked before then.
    ''' </summary>
    Public Function New_760_082Row() As _760_082Row
      Return CType(Me.NewRow, _760_082Row)
    End Function

    Public Sub Remove_760_082Row(ByVal row As _760_082Row)
      ' Rows.Remove drops the row outright instead of marking it Deleted, so the removal leaves no
      ' pending change behind. A row from another table makes it throw.
      Rows.Remove(row)
    End Sub

    Public Sub Add_760_082Row(ByVal row As _760_082Row)
      ' This is the point where the constraints apply. Null key columns, a null Sys_NumDic, or a
      ' second row with the same six key values make the add throw while EnforceConstraints is on.
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Enumerates Rows, including Deleted rows. Every row is created by NewRowFromBuilder, so a
      ' For Each over this table can declare its variable as _760_082Row.
      Return Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' DataTable calls this for every new row, including rows added by Merge and by NewRow, which
      ' is why casts to _760_082Row elsewhere hold.
      Return New _760_082Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_082Row)
    End Function

#End Region

    ''' <summary>
    ''' Arguments go to Rows.Find in the order of the key constraint, and that order must not
    ''' change. Returns Nothing when no row matches.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_082Row
      ' Example: FindByKey("A1", "B", "C1", "D", "E", 3) matches only a row where all six key
      ' cells are equal, including Sys_Identity 3. A row that differs in any one of them is not
      ' found.
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_082Row)
    End Function

  End Class

  '      innerclass del DataTable
  <System.Diagnostics.DebuggerStepThrough()> Public Class _760_082Row
    Inherits DataRowBase

#Region " Variabili private "

    ''' <summary>
    ''' The owning table, cast once in the constructor. Every property below reaches its column
    ''' through this field, so it depends on the table's column fields having been bound.
    ''' </summary>
    Private dt760_082 As _760_082DataTable

#End Region

#Region " Costruttori "

    ''' <summary>
    ''' Caches the owning typed table so each property reaches bridator column directly. This holds
    ''' because rows are only created by that table's NewRowFromBuilder.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)

      MyBase.New(rb)
      dt760_082 = CType(Table, _760_082DataTable)

    End Sub

#End Region

#Region " Properties "

    Public Property FLAG() As String
      Get
        ' Each getter passes the cell value and the column name to the base-class helper for that
        ' type. Each setter passes the value with the same name to SetField, so any type handling
        ' is shared in DataRowBase.
        Return GetFieldString(Me(dt760_082.FLAGColumn), dt760_082.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.FLAGColumn), Value, dt760_082.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_082.DatVarColumn), dt760_082.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.DatVarColumn), Value, dt760_082.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_082.OraVarColumn), dt760_082.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.OraVarColumn), Value, dt760_082.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_082.FlagEditColumn), dt760_082.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.FlagEditColumn), Value, dt760_082.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt760_082.ChiavePadreDicColumn), dt760_082.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.ChiavePadreDicColumn), Value, dt760_082.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt760_082.ChiavePadreCustomColumn), dt760_082.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.ChiavePadreCustomColumn), Value, dt760_082.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return GetFieldString(Me(dt760_082.ChiavePadreMovColumn), dt760_082.ChiavePadreMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.ChiavePadreMovColumn), Value, dt760_082.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_082.ChiaveCustomColumn), dt760_082.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.ChiaveCustomColumn), Value, dt760_082.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property KeyCodFis() As String
      Get
        Return GetFieldString(Me(dt760_082.KeyCodFisColumn), dt760_082.KeyCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.KeyCodFisColumn), Value, dt760_082.KeyCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property CodAna() As String
      Get
        Return GetFieldString(Me(dt760_082.CodAnaColumn), dt760_082.CodAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.CodAnaColumn), Value, dt760_082.CodAnaColumn.ColumnName)
      End Set
    End Property

    Public Property DatVarAna() As String
      Get
        Return GetFieldString(Me(dt760_082.DatVarAnaColumn), dt760_082.DatVarAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.DatVarAnaColumn), Value, dt760_082.DatVarAnaColumn.ColumnName)
      End Set
    End Property

    Public Property OraVarAna() As String
      Get
        Return GetFieldString(Me(dt760_082.OraVarAnaColumn), dt760_082.OraVarAnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.OraVarAnaColumn), Value, dt760_082.OraVarAnaColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As String
      Get
        Return GetFieldString(Me(dt760_082.CodFisColumn), dt760_082.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.CodFisColumn), Value, dt760_082.CodFisColumn.ColumnName)
      End Set
    End Property

    Public Property Cognome() As String
      Get
        Return GetFieldString(Me(dt760_082.CognomeColumn), dt760_082.CognomeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.CognomeColumn), Value, dt760_082.CognomeColumn.ColumnName)
      End Set
    End Property

    Public Property Nome() As String
      Get
        Return GetFieldString(Me(dt760_082.NomeColumn), dt760_082.NomeColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.NomeColumn), Value, dt760_082.NomeColumn.ColumnName)
      End Set
    End Property

    Public Property Sesso() As String
      Get
        Return GetFieldString(Me(dt760_082.SessoColumn), dt760_082.SessoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' " |M|F" split on "|" gives a single space, "M" and "F", compared case-sensitively. "m"
        ' and "" are rejected, while Nothing skips the check and goes to SetField.
        If Value IsNot Nothing AndAlso Not " |M|F".Split("|"c).Contains(Value.ToString) Then
          ' On a rejected value a message box is shown and the cell keeps its old value. No
          ' exception is raised, so the caller gets no signal in code.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella 760_082", Value.ToString))
        Else
          SetField(Me(dt760_082.SessoColumn), Value, dt760_082.SessoColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property DatNas() As String
      Get
        Return GetFieldString(Me(dt760_082.DatNasColumn), dt760_082.DatNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.DatNasColumn), Value, dt760_082.DatNasColumn.ColumnName)
      End Set
    End Property

    Public Property CodComNas() As String
      Get
        Return GetFieldString(Me(dt760_082.CodComNasColumn), dt760_082.CodComNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.CodComNasColumn), Value, dt760_082.CodComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ComNas() As String
      Get
        Return GetFieldString(Me(dt760_082.ComNasColumn), dt760_082.ComNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.ComNasColumn), Value, dt760_082.ComNasColumn.ColumnName)
      End Set
    End Property

    Public Property ProNas() As String
      Get
        Return GetFieldString(Me(dt760_082.ProNasColumn), dt760_082.ProNasColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.ProNasColumn), Value, dt760_082.ProNasColumn.ColumnName)
      End Set
    End Property

    Public Property ImpAcq() As Int64
      Get
        ' The single-argument form is the read-write property. The overload below is read-only and
        ' passes an extra flag to the same helper.
        Return GetFieldlong(Me(dt760_082.ImpAcqColumn), dt760_082.ImpAcqColumn.ColumnName)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_082.ImpAcqColumn), Value, dt760_082.ImpAcqColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Overloads ImpAcq by parameter, so ImpAcq(True) and ImpAcq(False) select this getter.
    ''' Assignment goes through the parameterless form.
    ''' </summary>
    Public ReadOnly Property ImpAcq(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_082.ImpAcqColumn), dt760_082.ImpAcqColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CodEst() As String
      Get
        Return GetFieldString(Me(dt760_082.CodEstColumn), dt760_082.CodEstColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.CodEstColumn), Value, dt760_082.CodEstColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_082.Sys_NumArcColumn), dt760_082.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_082.Sys_NumArcColumn), Value, dt760_082.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The setter can overwrite the auto-increment value. Because Sys_Identity is part of the key,
    ''' a value equal to another row's key makes the store throw while constraints are enforced.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(dt760_082.Sys_IdentityColumn), dt760_082.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(dt760_082.Sys_IdentityColumn), Value, dt760_082.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Int32
      Get
        ' Sys_NumDic can never hold null once the row is in the table, because the column
        ' disallows it.
        Return GetFieldInt(Me(dt760_082.Sys_NumDicColumn), dt760_082.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(dt760_082.Sys_NumDicColumn), Value, dt760_082.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

#End Region

  End Class

End Class
