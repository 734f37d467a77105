' Defines a typed ADO.NET DataSet holding one table, "760_119", whose column fields and typed row
' let callers read and write each field by name. The parameterless constructor builds the table
' and its columns in code. The serialization constructor rebuilds them from an XmlSchema entry,
' then calls InitVars so the cached column fields point at the columns that Merge created. The
' typed row reads its owning table once and reaches every value through that table's column
' properties. Clone on both the set and the table calls InitVars, so the cached fields refer to
' the clone's own objects.
Option Explicit On
Option Strict Off

Imports System.Collections
Imports System.Runtime.Serialization
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.IO
Imports System.Xml
Imports System
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Built in code from InitClass when constructed normally; built from the serialized schema when
''' deserialized.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class ds760_119
  Inherits DataSetBase
  ''' <summary>
  ''' Cached reference to the table, reset by InitClass and InitVars; the _760_119 property returns
  ''' it.
  ''' </summary>
  Private dt760_119 As _760_119DataTable


  ''' <summary>
  ''' InitClass adds the table with all its columns and its primary key, so the set is usable right
  ''' away.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    ' The schema string is the only entry read here; row data is read later by
    ' GetSerializationData.
    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If strSchema Is Nothing = False Then
      Dim ds As DataSet = New DataSet

      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

      If Not (ds.Tables("760_119") Is Nothing) Then
        ' The typed table is added before Merge so that Merge fills this instance rather than
        ' adding a plain DataTable of the same name.
        Me.Tables.Add(New _760_119DataTable(ds.Tables("760_119")))
      End If
      Me.DataSetName = ds.DataSetName
      ' Constraint checking follows the serialized schema rather than the True that InitClass
      ' would set.
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets Merge create every column and constraint the schema
      ' describes, since the table constructor above copies only the name.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' Rebinds the column fields after Merge has created the columns. Without this, every row
      ' property would read Nothing for bridator column.
      Me.InitVars()
    Else
      Me.InitClass()
    End If

    ' Called last, so the tables and columns it fills already exist.
    Me.GetSerializationData(info, context)
  End Sub


  ''' <summary>
  ''' Looks the table up by name, so it works whichever constructor or Clone produced it; if no
  ''' table of that name exists, the field stays Nothing and no columns are bound.
  ''' </summary>
  Friend Sub InitVars()
    dt760_119 = CType(Me.Tables("760_119"), _760_119DataTable)

    If Not (dt760_119 Is Nothing) Then
      dt760_119.InitVars()
    End If
  End Sub

  ''' <summary>
  ''' Runs only on the code-built path; the deserialization path never calls it when a schema is
  ''' present.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_119"
    Me.EnforceConstraints = True

    dt760_119 = New _760_119DataTable()
    Me.Tables.Add(dt760_119)
  End Sub
  ''' <summary>
  ''' Returning False keeps the table from being serialized on bridator own. The deserializing
  ''' constructor rebuilds it from the XmlSchema entry.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Returns False, so no relations are written separately; this set defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches the exact runtime type, not subclasses, and returns the first match or Nothing. With
  ''' the code-built table, passing GetType(_760_119DataTable) returns it.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable

    For Each dt In Tables
      If dt.GetType.Equals(objtype) Then
        Return CType(dt, DataTableBase)
      End If
    Next

    Return Nothing
  End Function



  Public ReadOnly Property _760_119() As _760_119DataTable
    Get
      Return Me.dt760_119
    End Get
  End Property




  ''' <summary>
  ''' MyBase.Clone copies the schema into a new instance; InitVars then rebinds the cached field to
  ''' the copy's own table so it does not point at the source.
  ''' </summary>
  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln As ds760_119 = CType(MyBase.Clone, ds760_119)

    cln.InitVars()

    Return cln
  End Function

  <DebuggerStepThrough()> _
  Public Class _760_119DataTable
    Inherits DataTableBase
    Implements IEnumerable
    ''' <summary>
    ''' Column fields are assigned either by InitClass, which creates them, or by InitVars, which
    ''' finds existing ones by name.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_X As DataColumn
    Private dcX2_CodTrib As DataColumn
    Private dcX2_EccCre As DataColumn
    Private dcX2_CompF24 As DataColumn
    Private dcX2_Rimb As DataColumn
    Private dcX2_Comp As DataColumn
    Private dcX2_Cons As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn


    Friend Sub New()
      MyBase.New("760_119")
      Me.InitClass()

      ' Both constructors set the same five base-class properties; a change to one must be
      ' repeated in the other.
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"

    End Sub

    ''' <summary>
    ''' Takes only the table name and does not call InitClass, so no columns exist and every column
    ''' field stays Nothing until InitVars runs after Merge.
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
    ''' Finds columns by name; a name missing from the table leaves its field Nothing, and any row
    ''' property using it will fail.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Me.Columns("FLAG")
      dcDatVar = Me.Columns("DatVar")
      dcOraVar = Me.Columns("OraVar")
      dcFlagEdit = Me.Columns("FlagEdit")
      dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      dcChiaveCustom = Me.Columns("ChiaveCustom")
      dcCalc_X = Me.Columns("Calc_X")
      dcX2_CodTrib = Me.Columns("X2_CodTrib")
      dcX2_EccCre = Me.Columns("X2_EccCre")
      dcX2_CompF24 = Me.Columns("X2_CompF24")
      dcX2_Rimb = Me.Columns("X2_Rimb")
      dcX2_Comp = Me.Columns("X2_Comp")
      dcX2_Cons = Me.Columns("X2_Cons")
      dcSys_NumArc = Me.Columns("Sys_NumArc")
      dcSys_Identity = Me.Columns("Sys_Identity")
      dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      ' Element mapping writes each value as a child XML element when the set is serialized.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      Me.Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' The column itself rejects a string longer than six characters, so "1234567" fails while
      ' "123456" is accepted.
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
      ' Tags the column with a PK extended property. Sys_NumArc and Sys_Identity belong to the key
      ' below but carry no such tag.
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

      ' Int16, so stored values range from -32768 to 32767.
      dcCalc_X = New DataColumn("Calc_X", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcCalc_X)

      dcX2_CodTrib = New DataColumn("X2_CodTrib", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcX2_CodTrib.MaxLength = 4
      Me.Columns.Add(dcX2_CodTrib)

      ' This column and the four after it are Int64, which the row reads through GetFieldlong with
      ' an optional bolNegative flag.
      dcX2_EccCre = New DataColumn("X2_EccCre", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcX2_EccCre)

      dcX2_CompF24 = New DataColumn("X2_CompF24", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcX2_CompF24)

      dcX2_Rimb = New DataColumn("X2_Rimb", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcX2_Rimb)

      dcX2_Comp = New DataColumn("X2_Comp", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcX2_Comp)

      dcX2_Cons = New DataColumn("X2_Cons", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcX2_Cons)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)

      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      ' Each new row gets the next number: the first gets 1, the second 2, and so on, so callers
      ' need not set it.
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1

      Me.Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' Has no default or auto-increment, so a row added without a value set here is rejected with
      ' NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)

      ' The True makes this five-column constraint the table's primary key, which also makes those
      ' columns reject DBNull. Two rows may share the three key strings and Sys_NumArc as long as
      ' their Sys_Identity differs, for example 1 and 2.
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_119", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

    End Sub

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


    Public ReadOnly Property Calc_XColumn() As DataColumn
      Get
        Return dcCalc_X
      End Get
    End Property


    Public ReadOnly Property X2_CodTribColumn() As DataColumn
      Get
        Return dcX2_CodTrib
      End Get
    End Property


    Public ReadOnly Property X2_EccCreColumn() As DataColumn
      Get
        Return dcX2_EccCre
      End Get
    End Property


    Public ReadOnly Property X2_CompF24Column() As DataColumn
      Get
        Return dcX2_CompF24
      End Get
    End Property


    Public ReadOnly Property X2_RimbColumn() As DataColumn
      Get
        Return dcX2_Rimb
      End Get
    End Property


    Public ReadOnly Property X2_CompColumn() As DataColumn
      Get
        Return dcX2_Comp
      End Get
    End Property


    Public ReadOnly Property X2_ConsColumn() As DataColumn
      Get
        Return dcX2_Cons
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
    ''' Counts rows marked Deleted as well, since they stay in Rows until AcceptChanges.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property


    ''' <summary>
    ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_119Row
      Get
        Return CType(Me.Rows(index), _760_119Row)
      End Get
    End Property


    ''' <summary>
    ''' Like the set's Clone, rebinds the cached columns to the copy so its accessors do not read
    ''' the source's columns.
    ''' </summary>
    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln As _760_119DataTable = CType(MyBase.Clone, _760_119DataTable)

      cln.InitVars()

      Return cln
    End Function

    ''' <summary>
    ''' The row is detached until Add_760_119Row is called; until then it is neither counted nor
    ''' found by FindByKey.
    ''' </summary>
    Public Overloads Function New_760_119Row() As _760_119Row
      Return CType(Me.NewRow, _760_119Row)
    End Function

    ''' <summary>
    ''' Rows.Remove drops the row at once instead of marking it Deleted, so no delete is left for
    ''' change tracking.
    ''' </summary>
    Public Sub Remove_760_119Row(ByVal row As _760_119Row)
      Me.Rows.Remove(row)
    End Sub

    Public Overloads Sub Add_760_119Row(ByVal row As _760_119Row)
      Me.Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields rows typed as Object; callers cast each one to _760_119Row.
    ''' </summary>
    Public Overloads Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator

      Return Me.Rows.GetEnumerator

    End Function

    ''' <summary>
    ''' NewRow and the loaders call this override, which is why NewRow returns _760_119Row
    ''' instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _760_119Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_119Row)
    End Function

    ''' <summary>
    ''' Arguments go in the primary-key column order, and the match is exact on all five values;
    ''' Nothing comes back when no row matches.
    ''' </summary>
    Public Overloads Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String, ByVal Sys_Identity As System.Int32) As _760_119Row

      Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_119Row)

    End Function
  End Class

  <DebuggerStepThrough()> _
  Public Class _760_119Row
    Inherits DataRowBase
    Private dt760_119 As _760_119DataTable
    ''' <summary>
    ''' Only the table's NewRowFromBuilder calls this constructor, so the Friend scope keeps rows
    ''' tied to a typed table.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The row keeps bridator table from construction, so the properties below read columns from
      ' that table.
      dt760_119 = CType(Me.Table, _760_119DataTable)
    End Sub


    ''' <summary>
    ''' Each getter first reads Me(column), so on a row marked Deleted it throws before
    ''' GetFieldString is reached.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.FLAGColumn), dt760_119.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.FLAGColumn), value, dt760_119.FLAGColumn.ColumnName)
      End Set
    End Property


    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.DatVarColumn), dt760_119.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.DatVarColumn), value, dt760_119.DatVarColumn.ColumnName)
      End Set
    End Property


    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.OraVarColumn), dt760_119.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.OraVarColumn), value, dt760_119.OraVarColumn.ColumnName)
      End Set
    End Property


    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.FlagEditColumn), dt760_119.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.FlagEditColumn), value, dt760_119.FlagEditColumn.ColumnName)
      End Set
    End Property


    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.ChiavePadreDicColumn), dt760_119.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.ChiavePadreDicColumn), value, dt760_119.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property


    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.ChiavePadreCustomColumn), dt760_119.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.ChiavePadreCustomColumn), value, dt760_119.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property


    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.ChiaveCustomColumn), dt760_119.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.ChiaveCustomColumn), value, dt760_119.ChiaveCustomColumn.ColumnName)
      End Set
    End Property


    Public Property Calc_X() As Short
      Get
        Return Me.GetFieldShort(Me(dt760_119.Calc_XColumn), dt760_119.Calc_XColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        Me.SetField(Me(dt760_119.Calc_XColumn), value, dt760_119.Calc_XColumn.ColumnName)
      End Set
    End Property


    Public Property X2_CodTrib() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.X2_CodTribColumn), dt760_119.X2_CodTribColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.X2_CodTribColumn), value, dt760_119.X2_CodTribColumn.ColumnName)
      End Set
    End Property


    Public Property X2_EccCre() As Long
      Get
        ' The parameterless form always passes False for the flag; the overload below lets callers
        ' pass their own.
        Return Me.GetFieldlong(Me(dt760_119.X2_EccCreColumn), dt760_119.X2_EccCreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_119.X2_EccCreColumn), value, dt760_119.X2_EccCreColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Read-only overload that hands bolNegative straight to GetFieldlong; the value is set only
    ''' through the parameterless X2_EccCre.
    ''' </summary>
    Public ReadOnly Property X2_EccCre(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_EccCreColumn), dt760_119.X2_EccCreColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property X2_CompF24() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_CompF24Column), dt760_119.X2_CompF24Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_119.X2_CompF24Column), value, dt760_119.X2_CompF24Column.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Same pattern as X2_EccCre: the flag goes to GetFieldlong unchanged.
    ''' </summary>
    Public ReadOnly Property X2_CompF24(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_CompF24Column), dt760_119.X2_CompF24Column.ColumnName, bolNegative)
      End Get
    End Property


    Public Property X2_Rimb() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_RimbColumn), dt760_119.X2_RimbColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_119.X2_RimbColumn), value, dt760_119.X2_RimbColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Same pattern as X2_EccCre: the flag goes to GetFieldlong unchanged.
    ''' </summary>
    Public ReadOnly Property X2_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_RimbColumn), dt760_119.X2_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property X2_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_CompColumn), dt760_119.X2_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_119.X2_CompColumn), value, dt760_119.X2_CompColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Same pattern as X2_EccCre: the flag goes to GetFieldlong unchanged.
    ''' </summary>
    Public ReadOnly Property X2_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_CompColumn), dt760_119.X2_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property X2_Cons() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_ConsColumn), dt760_119.X2_ConsColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_119.X2_ConsColumn), value, dt760_119.X2_ConsColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Same pattern as X2_EccCre: the flag goes to GetFieldlong unchanged.
    ''' </summary>
    Public ReadOnly Property X2_Cons(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_119.X2_ConsColumn), dt760_119.X2_ConsColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Part of the primary key, so it cannot be left empty when the row is added.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt760_119.Sys_NumArcColumn), dt760_119.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_119.Sys_NumArcColumn), value, dt760_119.Sys_NumArcColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Normally filled by auto-increment. Setting it by hand to a value another row already uses,
    ''' with the same other four key values, breaks the primary key.
    ''' </summary>
    Public Property Sys_Identity() As Int32
      Get
        Return Me.GetFieldInt(Me(dt760_119.Sys_IdentityColumn), dt760_119.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        Me.SetField(Me(dt760_119.Sys_IdentityColumn), value, dt760_119.Sys_IdentityColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Must be set before the row is added, since the column disallows DBNull and has no default.
    ''' </summary>
    Public Property Sys_NumDic() As Int32
      Get
        Return Me.GetFieldInt(Me(dt760_119.Sys_NumDicColumn), dt760_119.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        Me.SetField(Me(dt760_119.Sys_NumDicColumn), value, dt760_119.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


  End Class
End Class
