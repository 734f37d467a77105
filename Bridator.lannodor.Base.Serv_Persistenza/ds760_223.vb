' Defines a typed DataSet holding a single table named 760_223, with that table's typed class and
' row class nested inside it. The DataSet creates or rebuilds the table. The table declares its
' fourteen columns and a five-column primary key, and keeps each DataColumn in a field. Each row
' reads and writes its values through those cached columns, using helpers from the base row class.
' Whenever tables or columns come from deserialization or cloning rather than InitClass, InitVars
' must run afterwards to rebind the cached references.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO

<Serializable(), DebuggerStepThrough()> Public Class ds760_223 : Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "TableVariables"
''' <summary>
''' Typed reference to the single table, set by InitClass or InitVars. It stays Nothing when a
''' deserialized schema has no table named 760_223.
''' </summary>
Private dt760_223 As _760_223DataTable

#End Region

#Region "Initialization"
  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' Rebuilds the DataSet from serialized state, whose tables and relations are carried in the
  ''' XmlSchema string because ShouldSerializeTables and ShouldSerializeRelations return False. When
  ''' no schema string is present, it falls back to the default layout from InitClass.
  ''' </summary>
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    If Not strSchema Is Nothing Then
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
      ' The typed table is added before Merge so that the merge fills this typed instance instead
      ' of creating a plain DataTable. The DataTable constructor copies only the name, so the
      ' columns arrive through Merge with MissingSchemaAction.Add.
      If Not (ds.Tables("760_223") Is Nothing) Then Me.Tables.Add(New _760_223DataTable(ds.Tables("760_223")))
      DataSetName = ds.DataSetName : EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, MissingSchemaAction.Add)
      ' Must run after Merge, because the columns the cached fields point to exist only once the
      ' merge has added them.
      InitVars()
    Else
      InitClass()
    End If
    ' Loads the serialized row data into the tables that were just prepared.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name, then the table's own column fields. It is used after
  ''' deserialization and Clone, and does nothing further if the table is absent.
  ''' </summary>
  Friend Sub InitVars()
    dt760_223 = CType(Me.Tables("760_223"), _760_223DataTable)
    If Not (dt760_223 Is Nothing) Then dt760_223.InitVars()
  End Sub

  Private Sub InitClass()
    DataSetName = "ds760_223" : EnforceConstraints = True
    dt760_223 = New _760_223DataTable()
    Me.Tables.Add(dt760_223)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function
#End Region

#Region "TableCollection"
  ''' <summary>
  ''' Matches on exact runtime type, so a subclass of objtype does not match. Returns Nothing when
  ''' no table has that type.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    Dim dttab As DataTable
    For Each dttab In Me.Tables
      If Equals(dttab.GetType, objtype) Then
        Return CType(dttab, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_223() As _760_223DataTable
    Get
      Return dt760_223
    End Get
  End Property

#End Region

#Region "Clone"
  ''' <summary>
  ''' The base clone's tables are not the ones the cached fields refer to, so InitVars rebinds them
  ''' on the copy before it is returned.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds760_223 = CType(MyBase.Clone, ds760_223)
    cln.InitVars()
    Return cln
  End Function

#End Region

  <DebuggerStepThrough()> Public Class _760_223DataTable : Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase : Implements IEnumerable

#Region "DataColumns"
''' <summary>
''' These column fields are assigned by InitClass for a new table. For a table built from an
''' existing DataTable they stay Nothing until InitVars looks the columns up by name.
''' </summary>
Private dcFLAG As DataColumn
Private dcDatVar As DataColumn
Private dcOraVar As DataColumn
Private dcFlagEdit As DataColumn
Private dcChiavePadreDic As DataColumn
Private dcChiavePadreCustom As DataColumn
Private dcChiaveCustom As DataColumn
Private dcCodFis As DataColumn
Private dcIntPassPart As DataColumn
Private dcIntPassEst As DataColumn
Private dcProvenienza As DataColumn
Private dcSys_NumArc As DataColumn
Private dcSys_Identity As DataColumn
Private dcSys_NumDic As DataColumn

#End Region

#Region "Initialization"
  Friend Sub New()
    MyBase.New("760_223")
    InitClass()
    ' Base-class settings are assigned after the columns exist. The DataTable constructor repeats
    ' the same values, so a rebuilt table carries identical settings.
    NomeDatabase = "BNSTUDIO-2023" : YearForDbUnico = "2023" : Schema = "" : OrdineAggiornamento = 0 : ProgramNs = "lannodor"
  End Sub

  ''' <summary>
  ''' Creates an empty table that takes only the name of the given table, leaving the columns to be
  ''' supplied by the caller, as the DataSet's Merge does.
  ''' </summary>
  Friend Sub New(ByVal table As DataTable)
    MyBase.New(table.TableName)
    NomeDatabase = "BNSTUDIO-2023" : YearForDbUnico = "2023" : Schema = "" : OrdineAggiornamento = 0 : ProgramNs = "lannodor"
  End Sub

  Friend Sub InitVars()
    dcFLAG = Me.Columns("FLAG")
    dcDatVar = Me.Columns("DatVar")
    dcOraVar = Me.Columns("OraVar")
    dcFlagEdit = Me.Columns("FlagEdit")
    dcChiavePadreDic = Me.Columns("ChiavePadreDic")
    dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
    dcChiaveCustom = Me.Columns("ChiaveCustom")
    dcCodFis = Me.Columns("CodFis")
    dcIntPassPart = Me.Columns("IntPassPart")
    dcIntPassEst = Me.Columns("IntPassEst")
    dcProvenienza = Me.Columns("Provenienza")
    dcSys_NumArc = Me.Columns("Sys_NumArc")
    dcSys_Identity = Me.Columns("Sys_Identity")
    dcSys_NumDic = Me.Columns("Sys_NumDic")
  End Sub

  Private Sub InitClass()
    dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
    ' MaxLength makes the DataColumn reject longer strings. For example, a two-character value for
    ' FLAG fails when it is stored.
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
    ' The PK extended property is metadata for other code to read. Only the three Chiave columns
    ' carry it, even though the unique constraint below spans five columns.
    dcChiavePadreDic.MaxLength = 4 : dcChiavePadreDic.ExtendedProperties.Add("PK", True)
    Me.Columns.Add(dcChiavePadreDic)
    dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiavePadreCustom.MaxLength = 3 : dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
    Me.Columns.Add(dcChiavePadreCustom)
    dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiaveCustom.MaxLength = 3 : dcChiaveCustom.ExtendedProperties.Add("PK", True)
    Me.Columns.Add(dcChiaveCustom)
    dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcCodFis.MaxLength = 11
    Me.Columns.Add(dcCodFis)
    dcIntPassPart = New DataColumn("IntPassPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    Me.Columns.Add(dcIntPassPart)
    dcIntPassEst = New DataColumn("IntPassEst", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
    Me.Columns.Add(dcIntPassEst)
    dcProvenienza = New DataColumn("Provenienza", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
    Me.Columns.Add(dcProvenienza)
    dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcSys_NumArc.MaxLength = 3
    Me.Columns.Add(dcSys_NumArc)
    dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    ' Each new row gets the next identity value: the first row created by NewRow gets 1, the next
    ' gets 2, and so on. Including it in the key lets rows that share the other four key values
    ' stay distinct.
    dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1 
    Me.Columns.Add(dcSys_Identity)
    dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    ' Sys_NumDic has no default and cannot be null, so a row must be given a value before Rows.Add
    ' accepts it.
    dcSys_NumDic.AllowDBNull = False
    Me.Columns.Add(dcSys_NumDic)
    ' Passing True makes this constraint the table's primary key, which Rows.Find in FindByKey
    ' depends on. For example, two rows with equal Chiave values and Sys_NumArc but identities 1
    ' and 2 are both accepted.
    Me.Constraints.Add(New UniqueConstraint("Uqc760_223", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

  End Sub

#End Region

#Region "DataColumnAccessors"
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

Public ReadOnly Property IntPassPartColumn() As DataColumn
Get
 Return dcIntPassPart
End Get
End Property

Public ReadOnly Property IntPassEstColumn() As DataColumn
Get
 Return dcIntPassEst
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

#End Region

#Region "DataRowAccessor"
''' <summary>
''' Mirrors Rows.Count, letting callers loop from 0 to Count - 1 over Item.
''' </summary>
Public ReadOnly Property Count() As Integer
Get
 Return Me.Rows.Count
End Get
End Property

''' <summary>
''' An index outside 0 to Count - 1 raises the row collection's out-of-range error.
''' </summary>
Default Public ReadOnly Property Item(ByVal index As Integer) As _760_223Row
Get
 Return CType(Me.Rows(index), _760_223Row)
End Get
End Property

#End Region

#Region "Clone"
''' <summary>
''' Rebinds the cached column fields to the clone's own columns by name, so the clone's accessors do
''' not point at this table's columns.
''' </summary>
Public Overrides Function Clone() As System.Data.DataTable
 Dim cln As _760_223DataTable = CType(MyBase.Clone, _760_223DataTable)
 cln.InitVars() : Return cln
End Function

#End Region

#Region "AddRemoveNewRow"
''' <summary>
''' Returns a detached row that already has its Sys_Identity assigned. It joins the table only when
''' passed to Add_760_223Row.
''' </summary>
Public Function New_760_223Row() As _760_223Row
 Return CType(Me.NewRow, _760_223Row)
End Function

''' <summary>
''' Rows.Remove takes the row out of the table entirely instead of marking it deleted, so no pending
''' deletion remains for later updates.
''' </summary>
Public Sub Remove_760_223Row(ByVal row As _760_223Row)
 Me.Rows.Remove(row)
End Sub

Public Sub Add_760_223Row(ByVal row As _760_223Row)
 Me.Rows.Add(row)
End Sub

''' <summary>
''' Yields rows typed as Object, so a For Each loop over the table can cast each one to _760_223Row.
''' </summary>
Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
 Return Me.Rows.GetEnumerator
End Function

#End Region

#Region "NewRowFromBuilder"
''' <summary>
''' Together with GetRowType, this makes NewRow and the row collection produce _760_223Row
''' instances, which the casts in Item and New_760_223Row rely on.
''' </summary>
Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
 Return New _760_223Row(builder)
End Function

Protected Overrides Function GetRowType() As System.Type
 Return GetType(_760_223Row)
End Function

#End Region

#Region "FindByKey"
''' <summary>
''' The values must be given in the constraint's column order: the three Chiave columns, then
''' Sys_NumArc, then Sys_Identity. Returns Nothing when no row matches.
''' </summary>
Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_223Row 
Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_223Row)
End Function
#End Region

End Class

  <DebuggerStepThrough()> Public Class _760_223Row : Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Ctor"
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Cached once, because every field accessor reads bridator column through this reference.
      dt760_223 = CType(Me.Table, _760_223DataTable)
    End Sub

#End Region

    ''' <summary>
    ''' Each typed row is bound to the table that created it, and every getter and setter reads its
    ''' column from this field.
    ''' </summary>
    Private dt760_223 As _760_223DataTable

#Region "AccessFields"


Public Property FLAG() As System.String
Get
 ' The raw value is read through the cached DataColumn, and the column name is passed along so the
 ' base helper can report which field it converted.
 Return GetFieldString(Me(dt760_223.FLAGColumn), dt760_223.FLAGColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.FLAGColumn), Value, dt760_223.FLAGColumn.ColumnName)
End Set
End Property


Public Property DatVar() As System.String
Get
 Return GetFieldString(Me(dt760_223.DatVarColumn), dt760_223.DatVarColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.DatVarColumn), Value, dt760_223.DatVarColumn.ColumnName)
End Set
End Property


Public Property OraVar() As System.String
Get
 Return GetFieldString(Me(dt760_223.OraVarColumn), dt760_223.OraVarColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.OraVarColumn), Value, dt760_223.OraVarColumn.ColumnName)
End Set
End Property


Public Property FlagEdit() As System.String
Get
 Return GetFieldString(Me(dt760_223.FlagEditColumn), dt760_223.FlagEditColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.FlagEditColumn), Value, dt760_223.FlagEditColumn.ColumnName)
End Set
End Property


Public Property ChiavePadreDic() As System.String
Get
 Return GetFieldString(Me(dt760_223.ChiavePadreDicColumn), dt760_223.ChiavePadreDicColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.ChiavePadreDicColumn), Value, dt760_223.ChiavePadreDicColumn.ColumnName)
End Set
End Property


Public Property ChiavePadreCustom() As System.String
Get
 Return GetFieldString(Me(dt760_223.ChiavePadreCustomColumn), dt760_223.ChiavePadreCustomColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.ChiavePadreCustomColumn), Value, dt760_223.ChiavePadreCustomColumn.ColumnName)
End Set
End Property


Public Property ChiaveCustom() As System.String
Get
 Return GetFieldString(Me(dt760_223.ChiaveCustomColumn), dt760_223.ChiaveCustomColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.ChiaveCustomColumn), Value, dt760_223.ChiaveCustomColumn.ColumnName)
End Set
End Property


Public Property CodFis() As System.String
Get
 Return GetFieldString(Me(dt760_223.CodFisColumn), dt760_223.CodFisColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.CodFisColumn), Value, dt760_223.CodFisColumn.ColumnName)
End Set
End Property


Public Property IntPassPart() As Int64
Get 
 ' The parameterless form always passes False as the last argument to GetFieldlong. The overload
 ' below lets the caller choose that flag.
 Return GetFieldlong(Me(dt760_223.IntPassPartColumn), dt760_223.IntPassPartColumn.ColumnName, False)
End Get
Set(ByVal Value As Int64)
SetField(Me(dt760_223.IntPassPartColumn), Value, dt760_223.IntPassPartColumn.ColumnName)
End Set
End Property
''' <summary>
''' Read-only variant exposing the flag that the parameterless IntPassPart getter fixes at False.
''' </summary>
Public ReadOnly Property IntPassPart(ByVal bolNegative As Boolean) As Int64
Get 
 Return GetFieldlong(Me(dt760_223.IntPassPartColumn), dt760_223.IntPassPartColumn.ColumnName, bolNegative)
End Get
End Property

Public Property IntPassEst() As Int64
Get 
 Return GetFieldlong(Me(dt760_223.IntPassEstColumn), dt760_223.IntPassEstColumn.ColumnName, False)
End Get
Set(ByVal Value As Int64)
SetField(Me(dt760_223.IntPassEstColumn), Value, dt760_223.IntPassEstColumn.ColumnName)
End Set
End Property
''' <summary>
''' Read-only variant exposing the flag that the parameterless IntPassEst getter fixes at False.
''' </summary>
Public ReadOnly Property IntPassEst(ByVal bolNegative As Boolean) As Int64
Get 
 Return GetFieldlong(Me(dt760_223.IntPassEstColumn), dt760_223.IntPassEstColumn.ColumnName, bolNegative)
End Get
End Property


Public Property Provenienza() As Int16
Get
 Return GetFieldShort(Me(dt760_223.ProvenienzaColumn), dt760_223.ProvenienzaColumn.ColumnName)
End Get
Set(ByVal Value As Int16)
' Only 0, 1 and 2 are stored. Any other value, for example 3, gives the string "3", which "0|1|2"
' does not contain, so a message box is shown and the field keeps its previous value.
If Not "0|1|2".Contains(Value.ToString) Then
MsgBox (String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 760_223", Value.ToString))
Else
SetField(Me(dt760_223.ProvenienzaColumn), Value, dt760_223.ProvenienzaColumn.ColumnName)
End If
End Set
End Property


Public Property Sys_NumArc() As System.String
Get
 Return GetFieldString(Me(dt760_223.Sys_NumArcColumn), dt760_223.Sys_NumArcColumn.ColumnName)
End Get
Set(ByVal Value As System.String)
SetField(Me(dt760_223.Sys_NumArcColumn), Value, dt760_223.Sys_NumArcColumn.ColumnName)
End Set
End Property


Public Property Sys_Identity() As Int32
Get
 Return GetFieldInt(Me(dt760_223.Sys_IdentityColumn), dt760_223.Sys_IdentityColumn.ColumnName)
End Get
Set(ByVal Value As Int32)
' Writing Sys_Identity overrides the auto-increment value. Because it is part of the primary key,
' a value that duplicates another row's key violates the unique constraint.
SetField(Me(dt760_223.Sys_IdentityColumn), Value, dt760_223.Sys_IdentityColumn.ColumnName)
End Set
End Property


Public Property Sys_NumDic() As Int32
Get
 Return GetFieldInt(Me(dt760_223.Sys_NumDicColumn), dt760_223.Sys_NumDicColumn.ColumnName)
End Get
Set(ByVal Value As Int32)
' Sys_NumDic does not allow DBNull, so this setter is how a new row gets the value that
' Add_760_223Row requires.
SetField(Me(dt760_223.Sys_NumDicColumn), Value, dt760_223.Sys_NumDicColumn.ColumnName)
End Set
End Property

#End Region

End Class

End Class
