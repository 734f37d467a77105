' Defines a typed DataSet holding one table, a row class with typed accessors, and lookup by a
' five-column key. A data set created with New builds the table's columns and key in code. A
' deserialized one reads the saved schema into a scratch DataSet, adds an empty typed table, lets
' Merge supply the columns and rows, then binds the column fields with InitVars. Every row
' property reads and writes through those bound fields, so InitVars must run after any step that
' swaps or rebuilds the table (deserialization, Clone) and before a row property is used.
Option Strict Off

Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Typed data set holding the single table "760_151". Bridator schema is fixed in code, so table and
''' column names here must match the names looked up in InitVars.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_151
  Inherits DataSetBase
  ''' <summary>
  ''' Typed handle to the table in Tables. It is set by InitClass or InitVars and is Nothing until
  ''' one of them runs or when the table is absent.
  ''' </summary>
  Dim dt760_151 As _760_151DataTable

  Sub New()
    MyBase.New()
    InitClass()
  End Sub
  ''' <summary>
  ''' Deserialization path. The XmlSchema string is read into a scratch DataSet only to rebuild the
  ''' structure. When it is Nothing, the structure is built from code instead. GetSerializationData
  ''' runs in both branches after the structure exists.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
    If Not (strSchema Is Nothing) Then
      Dim ds As DataSet = New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      If Not (ds.Tables("760_151") Is Nothing) Then
        ' The typed table built from an existing table takes only its name and gets no columns
        ' here. The columns arrive through the Merge below.
        Tables.Add(New _760_151DataTable(ds.Tables("760_151")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets Merge create in the typed table every column it lacks, along
      ' with the scratch set's rows. Passing False means changes are not preserved.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Binding runs only after Merge, because before it the typed table has no columns and every
      ' column field would stay Nothing.
      InitVars()
    Else
      InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub
  ''' <summary>
  ''' Rebinds the typed table field and then its column fields by name. If the table named "760_151"
  ''' is missing, the field stays Nothing and the table-level binding is skipped.
  ''' </summary>
  Friend Sub InitVars()
    dt760_151 = CType(Tables("760_151"), _760_151DataTable)
    If Not dt760_151 Is Nothing Then
      dt760_151.InitVars()
    End If
  End Sub
  ''' <summary>
  ''' Builds the structure from code. EnforceConstraints True makes the unique key below apply to
  ''' every Add.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_151"
    Me.EnforceConstraints = True
    dt760_151 = New _760_151DataTable()
    Tables.Add(dt760_151)
  End Sub
  ''' <summary>
  ''' Returning False keeps the Tables collection from being persisted as a property value of its
  ''' own. Relations below is handled the same way.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches on the exact runtime type, so a subclass of objtype does not match, and the first
  ''' match wins. The result is converted to DataTableBase at run time under Option Strict Off, so
  ''' objtype should be a DataTableBase type. The result is Nothing when no table matches.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim table As DataTable
    For Each table In Tables
      If Object.Equals(table.GetType, objtype) Then
        Return table
      End If
    Next
    Return Nothing
  End Function
  Public ReadOnly Property _760_151() As _760_151DataTable
    Get
      Return dt760_151
    End Get
  End Property
  Public Overrides Function Clone() As DataSet
    ' The clone has bridator own table, so the typed field must be bound to it again, or it stays
    ' Nothing.
    Dim cln As ds760_151 = CType(MyBase.Clone, ds760_151)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Typed table with bridator columns, bridator composite key and key lookup.
  ''' </summary>
  <DebuggerStepThrough()> Public Class _760_151DataTable
    Inherits DataTableBase
    Implements IEnumerable
    ''' <summary>
    ''' Column fields shared by the typed accessors and by FindByKey. They are filled by InitClass
    ''' when built from code, or by InitVars when bound to existing columns.
    ''' </summary>
    Dim dcFLAG As DataColumn
    Dim dcDatVar As DataColumn
    Dim dcOraVar As DataColumn
    Dim dcFlagEdit As DataColumn
    Dim dcChiavePadreDic As DataColumn
    Dim dcChiavePadreCustom As DataColumn
    Dim dcChiaveCustom As DataColumn
    Dim dcCodFis As DataColumn
    Dim dcEccedenza As DataColumn
    Dim dcSys_NumArc As DataColumn
    Dim dcSys_Identity As DataColumn
    Dim dcSys_NumDic As DataColumn
    ''' <summary>
    ''' Builds all columns and the key first, then sets the DataTableBase properties for the table.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_151")
      InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    ''' <summary>
    ''' Sets the same base properties as the other constructor but adds no columns. The caller must
    ''' supply them, as the data set's Merge does, and then call InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    Friend Sub InitVars()
      ' A missing column leaves bridator field Nothing.
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcCodFis = Columns("CodFis")
      dcEccedenza = Columns("Eccedenza")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      ' MaxLength is enforced by DataTable, so assigning a longer string to FLAG, for example
      ' "AB", throws an ArgumentException instead of truncating.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      ' "PK" is only a marker stored in ExtendedProperties. The key that is actually enforced is
      ' the constraint added at the end of InitClass.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      dcCodFis = New DataColumn("CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
      dcCodFis.MaxLength = 16
      Columns.Add(dcCodFis)

      ' Eccedenza is Int64 and has no MaxLength, because MaxLength applies only to string columns.
      dcEccedenza = New DataColumn("Eccedenza", GetType(Int64), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcEccedenza)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' With seed 1 and step 1, the first three rows made by NewRow get Sys_Identity 1, 2 and 3.
      ' The value is taken when NewRow creates the row, not when it is added, so a discarded new
      ' row still uses up a number.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, System.Data.MappingType.Element)
      ' Non-null with no default, so Sys_NumDic must be set before Add_760_151Row, or Rows.Add
      ' throws NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' The True argument makes these five columns the PrimaryKey. That also makes them non-null
      ' and lets Rows.Find work. A second row with the same five values throws ConstraintException
      ' when added, because EnforceConstraints is True.
      Constraints.Add(New UniqueConstraint("Uqc760_151", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub 'InitClass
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
    Public ReadOnly Property EccedenzaColumn() As DataColumn
      Get
        Return dcEccedenza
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
    ''' Counts all rows in Rows, including rows marked Deleted but not yet accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property
    ''' <summary>
    ''' The cast succeeds because NewRowFromBuilder creates every row. An index outside 0 to Count -
    ''' 1 throws IndexOutOfRangeException.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_151Row
      Get
        Return CType(Rows(index), _760_151Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _760_151DataTable = CType(MyBase.Clone, _760_151DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the result is a _760_151Row that is detached and
    ''' takes the next Sys_Identity. It joins the table only through Add_760_151Row.
    ''' </summary>
    Public Function New_760_151Row() As _760_151Row
      Return CType(NewRow, _760_151Row)
    End Function
    Public Sub Remove_760_151Row(ByVal row As _760_151Row)
      Rows.Remove(row)
    End Sub
    ''' <summary>
    ''' Rows.Add checks the non-null columns, MaxLength and the five-column key, and throws on a
    ''' violation.
    ''' </summary>
    Public Sub Add_760_151Row(ByVal row As _760_151Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Lets For Each run directly over the table. It yields the rows in Rows order as Object.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
    ''' <summary>
    ''' DataTable calls this for every new or loaded row. Together with GetRowType it guarantees
    ''' that every row is a _760_151Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _760_151Row(builder)
    End Function
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_151Row)
    End Function
    ''' <summary>
    ''' The arguments must follow the PrimaryKey column order: ChiavePadreDic, ChiavePadreCustom,
    ''' ChiaveCustom, Sys_NumArc, Sys_Identity. The result is Nothing when no row matches. Find
    ''' throws MissingPrimaryKeyException if the table has no primary key, which can happen when the
    ''' table was built without InitClass and its key never came from the merged schema.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_151Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_151Row)
    End Function

  End Class
  <DebuggerStepThrough()> Public Class _760_151Row
    Inherits DataRowBase
    ''' <summary>
    ''' The cache works only while the row belongs to this table type. It relies on the table's
    ''' column fields being bound, because a Nothing column makes every accessor fail.
    ''' </summary>
    Dim _Dt760_151 As _760_151DataTable
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The typed table is kept so each property reaches bridator column without a name lookup.
      _Dt760_151 = CType(Me.Table, _760_151DataTable)
    End Sub
    ''' <summary>
    ''' Each getter passes the raw cell value and the column name to a DataRowBase helper.
    ''' Converting a null cell is left to that helper. Each setter hands the cell, the new value and
    ''' the name to SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(_Dt760_151.FLAGColumn), _Dt760_151.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.FLAGColumn), Value, _Dt760_151.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(_Dt760_151.DatVarColumn), _Dt760_151.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.DatVarColumn), Value, _Dt760_151.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(_Dt760_151.OraVarColumn), _Dt760_151.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.OraVarColumn), Value, _Dt760_151.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(_Dt760_151.FlagEditColumn), _Dt760_151.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.FlagEditColumn), Value, _Dt760_151.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(_Dt760_151.ChiavePadreDicColumn), _Dt760_151.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.ChiavePadreDicColumn), Value, _Dt760_151.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(_Dt760_151.ChiavePadreCustomColumn), _Dt760_151.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.ChiavePadreCustomColumn), Value, _Dt760_151.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(_Dt760_151.ChiaveCustomColumn), _Dt760_151.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.ChiaveCustomColumn), Value, _Dt760_151.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property CodFis() As String
      Get
        Return GetFieldString(Me(_Dt760_151.CodFisColumn), _Dt760_151.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.CodFisColumn), Value, _Dt760_151.CodFisColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Passes False for bolNegative. Use the parameterised overload below to choose that flag.
    ''' </summary>
    Public Property Eccedenza() As Int64
      Get
        Return GetFieldlong(Me(_Dt760_151.EccedenzaColumn), _Dt760_151.EccedenzaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(_Dt760_151.EccedenzaColumn), Value, _Dt760_151.EccedenzaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only variant of Eccedenza that passes the caller's bolNegative through to GetFieldlong
    ''' unchanged.
    ''' </summary>
    Public ReadOnly Property Eccedenza(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(_Dt760_151.EccedenzaColumn), _Dt760_151.EccedenzaColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(_Dt760_151.Sys_NumArcColumn), _Dt760_151.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(_Dt760_151.Sys_NumArcColumn), Value, _Dt760_151.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Sys_Identity is normally filled by auto-increment. Setting it by hand can collide with a
    ''' later generated value and then trip the five-column key.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return GetFieldInt(Me(_Dt760_151.Sys_IdentityColumn), _Dt760_151.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(_Dt760_151.Sys_IdentityColumn), Value, _Dt760_151.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me(_Dt760_151.Sys_NumDicColumn), _Dt760_151.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        SetField(Me(_Dt760_151.Sys_NumDicColumn), Value, _Dt760_151.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
