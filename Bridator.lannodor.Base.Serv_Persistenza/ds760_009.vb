' Holds one table named "760_009" in a typed DataSet, with a row class that reads and writes each
' column through helpers inherited from DataRowBase. The table comes either from code, where
' InitClass builds the table, twelve columns and a unique key, or from the "XmlSchema" entry of a
' serialization stream. Three caches link the types: the dataset keeps its table, the table keeps
' its DataColumn objects, and each row keeps its owning table. InitVars refreshes the first two
' after deserialization and after Clone, so typed access reaches the new objects and not stale
' ones.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable()> _
<Diagnostics.DebuggerStepThrough()> _
Public Class ds760_009
  Inherits DataSetBase

#Region " Costruttori "
  Public Sub New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Reads the schema text into a scratch DataSet and copies its name, constraint setting and
  ''' structure into this instance. GetSerializationData then runs in both branches, after the table
  ''' exists.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim schema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If schema IsNot Nothing Then
      Dim ds As New DataSet
      Dim reader As New Xml.XmlTextReader(New IO.StringReader(schema))
      ' With DTD processing prohibited, a schema string containing a DOCTYPE raises an
      ' XmlException instead of being read.
      reader.DtdProcessing = Xml.DtdProcessing.Prohibit
      ds.ReadXmlSchema(reader)
      ' When the schema has no table of that name, no typed table is added, and the _760_009
      ' property stays Nothing after InitVars.
      If ds.Tables("760_009") IsNot Nothing Then
        ' The wrapping constructor copies only the name and creates no columns, so the columns
        ' come from the Merge that follows.
        Tables.Add(New _760_009DataTable(ds.Tables("760_009")))
      End If
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add brings in the columns and key from the schema, since the typed
      ' table was created with bridator name only.
      Merge(ds, False, MissingSchemaAction.Add)
      ' Must follow Merge; before it the typed table has no columns, and every cached column field
      ' would be Nothing.
      InitVars()
    Else
      ' With no schema in the stream, the default table and bridator columns are built instead.
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

#End Region

  ' funzione interna utilizzata dai costruttori
  Friend Sub InitVars()
    ' Tables returns Nothing for an absent name, which the check below skips; a table of that name
    ' but another type makes CType throw InvalidCastException.
    dt760_009 = CType(Tables("760_009"), _760_009DataTable)
    If dt760_009 IsNot Nothing Then
      dt760_009.InitVars()
    End If
  End Sub

  ' funzione interna utilizzata dai costruttori
  Private Sub InitClass()
    Me.DataSetName = "ds760_009"
    ' With constraints enforced, the five-column unique key is checked on every add and key
    ' change.
    Me.EnforceConstraints = True
    dt760_009 = New _760_009DataTable
    Tables.Add(dt760_009)
  End Sub

  ''' <summary>
  ''' Returning False here and for Relations marks both collections as not needing serialization;
  ''' the constructors rebuild the table instead.
  ''' </summary>
  Protected Overloads Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overloads Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Scans the tables in order and returns the first whose runtime type equals objtype exactly, so
  ''' a subclass does not match; returns Nothing when none does.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim mytable As DataTable
    For Each mytable In Tables
      If mytable.GetType().Equals(objtype) = True Then
        Return mytable
      End If
    Next
    Return Nothing
  End Function

#Region " Tabelle definite nel dataset "
  ''' <summary>
  ''' Set by InitClass or InitVars; it may be Nothing after deserialization from a schema without
  ''' this table.
  ''' </summary>
  Private dt760_009 As _760_009DataTable
#End Region

#Region " Oggetti accessibili esternamente "
  Public ReadOnly Property _760_009() As _760_009DataTable
    Get
      Return dt760_009
    End Get
  End Property
#End Region

  Public Overrides Function Clone() As DataSet
    ' The clone gets bridator own table instance, and InitVars points _760_009 at it instead of at the
    ' source's table.
    Dim myClone As ds760_009 = CType(MyBase.Clone, ds760_009)
    myClone.InitVars()
    ' DataSet.Clone copies schema and constraints but no rows, so the clone starts empty.
    Return myClone
  End Function

#Region " Table class "
  <Diagnostics.DebuggerStepThrough()> _
  Public Class _760_009DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

#Region " Costantructors "
    ''' <summary>
    ''' Builds the columns first, then sets fixed values on base-class properties; the copying
    ''' constructor sets the same values, so a change here belongs in both.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_009")

      InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Leaves the table without columns, so the caller must supply them and then call InitVars
    ''' before any typed access.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
#End Region

#Region " Runtime Structure "
    ''' <summary>
    ''' Rebinds the column fields by name. A column absent from the table leaves bridator field Nothing,
    ''' and the matching row property then fails.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCodFis = MyBase.Columns("CodFis")
      dcImporto = MyBase.Columns("Importo")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' The MaxLength values limit string length; for example, assigning "AB" to FLAG, whose limit
    ''' is 1, raises an ArgumentException from DataColumn.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      Me.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Me.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Me.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Me.Columns.Add(dcFlagEdit)
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' Tags the first three key columns with the extended property "PK"; nothing in this file
      ' reads it, and Sys_NumArc and Sys_Identity, though in the key, are not tagged.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveCustom)
      dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 11
      Me.Columns.Add(dcCodFis)
      dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcImporto)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each new row of this table instance gets the next identity when NewRow runs, 1, 2, 3 and
      ' so on, unless a value is assigned explicitly.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Not nullable and without a default, so a row added without a Sys_NumDic value raises
      ' NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)
      ' The final True makes these five columns the table's PrimaryKey, which also makes them
      ' non-nullable; FindByKey depends on this key and on this column order.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_009", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub

    ''' <summary>
    ''' These stay Nothing until InitClass or InitVars assigns them, and every row property goes
    ''' through them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCodFis As DataColumn
    Private dcImporto As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
#End Region

#Region " Public Shared Fields Properties "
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
    Public ReadOnly Property CodFisColumn() As DataColumn
      Get
        Return dcCodFis
      End Get
    End Property
    Public ReadOnly Property ImportoColumn() As DataColumn
      Get
        Return dcImporto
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
#End Region

    ''' <summary>
    ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_009Row
      Get
        ' An index outside 0 to Count - 1 raises IndexOutOfRangeException.
        Return CType(Me.Rows(index), _760_009Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim myclone As _760_009DataTable = CType(MyBase.Clone(), _760_009DataTable)
      ' Rebinds the column fields to the clone's own columns, so they do not point at the source
      ' table.
      myclone.InitVars()
      Return myclone
    End Function

    Public Function New_760_009Row() As _760_009Row
      ' NewRow goes through NewRowFromBuilder, so the cast holds; the row stays detached until
      ' Add_760_009Row.
      Return CType(Me.NewRow, _760_009Row)
    End Function

    Public Sub Remove_760_009Row(ByVal row As _760_009Row)
      ' Rows.Remove takes the row out of the table at once, without leaving a Deleted row behind.
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_009Row(ByVal row As _760_009Row)
      ' Adding checks the constraints: a duplicate five-part key raises ConstraintException, and a
      ' row that belongs to another table raises ArgumentException.
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      ' Yields rows typed as Object, so For Each over this table needs a cast or a typed loop
      ' variable.
      Return Me.Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' The framework calls this for every row it creates in this table, which makes each row a
      ' _760_009Row.
      Return New _760_009Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_009Row)
    End Function

#Region " Ricerca per chiave "
    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_009Row
      ' Values must follow the key order; for example, FindByKey("A", "B", "C", "D", 5) returns
      ' Nothing when no row matches, and a table deserialized without a primary key makes
      ' Rows.Find throw MissingPrimaryKeyException.
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_009Row)
    End Function
#End Region

  End Class
#End Region

#Region " Row class "
  <Diagnostics.DebuggerStepThrough()> _
  Public Class _760_009Row
    Inherits DataRowBase

#Region " Constructors "
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Caches the owning table so each property can reach bridator column without a lookup.
      Me.dt760_009 = CType(Me.Table, _760_009DataTable)
    End Sub
#End Region

#Region " Runtime Structure "
    Private dt760_009 As _760_009DataTable
#End Region

#Region " Public Shared fields properties "
    Public Property FLAG() As System.String
      Get
        ' Each property passes the current cell value and the column name to the inherited
        ' helpers; conversion of nulls and types happens there.
        Return GetFieldString(Me(dt760_009.FLAGColumn), dt760_009.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.FLAGColumn), Value, dt760_009.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As System.String
      Get
        Return GetFieldString(Me(dt760_009.DatVarColumn), dt760_009.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.DatVarColumn), Value, dt760_009.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As System.String
      Get
        Return GetFieldString(Me(dt760_009.OraVarColumn), dt760_009.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.OraVarColumn), Value, dt760_009.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As System.String
      Get
        Return GetFieldString(Me(dt760_009.FlagEditColumn), dt760_009.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.FlagEditColumn), Value, dt760_009.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreDic() As System.String
      Get
        Return GetFieldString(Me(dt760_009.ChiavePadreDicColumn), dt760_009.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.ChiavePadreDicColumn), Value, dt760_009.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As System.String
      Get
        Return GetFieldString(Me(dt760_009.ChiavePadreCustomColumn), dt760_009.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.ChiavePadreCustomColumn), Value, dt760_009.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As System.String
      Get
        Return GetFieldString(Me(dt760_009.ChiaveCustomColumn), dt760_009.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.ChiaveCustomColumn), Value, dt760_009.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property CodFis() As System.String
      Get
        Return GetFieldString(Me(dt760_009.CodFisColumn), dt760_009.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.CodFisColumn), Value, dt760_009.CodFisColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property Importo() As System.Int64
      Get
        ' The plain getter passes False as the third argument, the same as Importo(False); the
        ' overload below lets the caller choose that argument.
        Return GetFieldlong(Me(dt760_009.ImportoColumn), dt760_009.ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_009.ImportoColumn), Value, dt760_009.ImportoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Overloads Property Importo(ByVal bolNegative As Boolean) As System.Int64
      Get
        Return GetFieldlong(Me(dt760_009.ImportoColumn), dt760_009.ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Sys_NumArc() As System.String
      Get
        Return GetFieldString(Me(dt760_009.Sys_NumArcColumn), dt760_009.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_009.Sys_NumArcColumn), Value, dt760_009.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_Identity() As System.Int32
      Get
        Return GetFieldInt(Me(dt760_009.Sys_IdentityColumn), dt760_009.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        ' Assigning an identity that, with the other four key values, matches another row breaks
        ' the unique constraint.
        SetField(Me(dt760_009.Sys_IdentityColumn), Value, dt760_009.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumDic() As System.Int32
      Get
        ' Must hold a value before the row is added, since the column rejects nulls and has no
        ' default.
        Return GetFieldInt(Me(dt760_009.Sys_NumDicColumn), dt760_009.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me(dt760_009.Sys_NumDicColumn), Value, dt760_009.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
#End Region

  End Class
#End Region

End Class
