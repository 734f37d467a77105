' Defines a typed DataSet with one table, 760_074, whose typed rows expose each column as a
' property that reads and writes through the DataTableBase and DataRowBase helpers; the whole file
' is compiled only when ExcludeGenerator is not defined. A fresh dataset builds its table and
' columns in the InitClass methods. Deserialization and Clone instead rebuild from a schema or a
' copy, then call InitVars so the cached DataColumn fields are looked up again by name. Row
' properties reach their columns through the table's column properties, so those fields must be
' bound before any row property is used. Rows are keyed by six columns, ending in the
' autoincrementing Sys_Identity.
#If Not ExcludeGenerator Then
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


<System.Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_074
  Inherits DataSetBase
  ''' <summary>
  ''' Cached typed table, set by InitClass or by InitVars and returned by the _760_074 property; it
  ''' stays Nothing when a deserialized schema has no table named 760_074.
  ''' </summary>
  Private dt760_074 As _760_074DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  ''' <summary>
  ''' When the serialized info has a schema string, the typed table is rebuilt from it; otherwise
  ''' the default layout is built. In both cases GetSerializationData then reads the serialized data
  ''' into the tables.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    Dim sXmlSchema As String
    sXmlSchema = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    If Not (sXmlSchema Is Nothing) Then
      Dim ds As New DataSet
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(sXmlSchema)))

      ' Only the table name is taken from the schema here, because this table constructor creates
      ' no columns; the table starts empty and gets its columns from the Merge below.
      If Not (ds.Tables("760_074") Is Nothing) Then Me.Tables.Add(New _760_074DataTable(ds.Tables("760_074")))


      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets the merge create the schema's columns and constraints inside
      ' the empty typed table. InitVars must come after it, or the column fields would stay
      ' Nothing.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      ' Without a schema string the default columns and key from InitClass are used.
      InitClass()
    End If
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Finds the table by name and rebinds its column fields; when the table is absent, only the
  ''' dataset field becomes Nothing.
  ''' </summary>
  Friend Sub InitVars()
    dt760_074 = CType(Me.Tables("760_074"), _760_074DataTable)

    If Not (dt760_074 Is Nothing) Then dt760_074.InitVars()

  End Sub

  ''' <summary>
  ''' Path for a new dataset: constraint checking is switched on so the table's primary key is
  ''' enforced on every add and change, and the table's own InitClass builds its columns.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_074"
    Me.EnforceConstraints = True


    dt760_074 = New _760_074DataTable()
    Me.Tables.Add(dt760_074)

  End Sub

  ''' <summary>
  ''' Returning False here and for relations stops design-time serialization from persisting these
  ''' collections, since the constructors rebuild them.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Matches the exact runtime type, so a table of a derived type does not match its base type. For
  ''' example, GetType(_760_074DataTable) returns the 760_074 table, and any other type returns
  ''' Nothing. The matched table must derive from DataTableBase for the cast to work.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
    For Each objTable As DataTable In Tables
      If objTable.GetType.Equals(objtype) Then
        Return CType(objTable, DataTableBase)
      End If
    Next

    Return Nothing
  End Function
  Public ReadOnly Property _760_074() As _760_074DataTable
    Get
      Return dt760_074
    End Get
  End Property
  ''' <summary>
  ''' InitVars points the clone's cached field at the table held in the clone's own Tables
  ''' collection.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_074 = CType(MyBase.Clone, ds760_074)
    cln.InitVars()
    Return cln
  End Function
#Region "DataTable 760_074"
  ''' <summary>
  ''' Typed table whose column fields must be rebound by InitVars whenever bridator columns are created
  ''' outside InitClass.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_074DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Column fields start as Nothing and are filled by InitClass or InitVars; the column
    ''' properties and every row accessor read them.
    ''' </summary>
    Private dcFLAG As System.Data.DataColumn
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    Private dcChiavePadreDic As System.Data.DataColumn
    Private dcChiavePadreCustom As System.Data.DataColumn
    Private dcChiavePadreMov As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcCalcolo As System.Data.DataColumn
    Private dcSomme As System.Data.DataColumn
    Private dcAli As System.Data.DataColumn
    Private dcRiten As System.Data.DataColumn
    Private dcSys_NumArc As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_NumDic As System.Data.DataColumn

    ''' <summary>
    ''' Builds the columns first, then sets the same base metadata as the other constructor.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_074")
      InitClass()
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Copies only the source table's name, not its columns, so the caller must supply the columns,
    ''' as deserialization does by merging, and then call InitVars.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Columns("name") returns Nothing for an absent name, so a missing column leaves its field
    ''' Nothing, and the failure shows up in the row property that uses it, not here.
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
      dcCalcolo = Columns("Calcolo")
      dcSomme = Columns("Somme")
      dcAli = Columns("Ali")
      dcRiten = Columns("Riten")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' MaxLength is checked on assignment: DatVar allows 6 characters, so writing a 7-character
    ''' string raises an ArgumentException.
    ''' </summary>
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
      ' The "PK" extended property marks the four Chiave columns for code that reads
      ' ExtendedProperties. The real primary key is the constraint at the end, which also covers
      ' Sys_NumArc and Sys_Identity; those two carry no marker.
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

      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcCalcolo)

      dcSomme = New DataColumn("Somme", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcSomme)

      dcAli = New DataColumn("Ali", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcAli)

      dcRiten = New DataColumn("Riten", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Columns.Add(dcRiten)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      ' Seed 1 and step 1 give the first row created in this table the value 1, the next one 2,
      ' and so on.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      ' Non-null with no default, so Sys_NumDic must be set before the row is added, or Rows.Add
      ' raises an exception.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)

      ' The final True makes these six columns the primary key. Two rows that share the four
      ' Chiave values and Sys_NumArc are both accepted when Sys_Identity differs, for example 1
      ' and 2; a row repeating all six values raises a ConstraintException.
      Constraints.Add(New System.Data.UniqueConstraint("Uqc760_074", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiavePadreMov, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property SommeColumn() As DataColumn
      Get
        Return dcSomme
      End Get
    End Property

    Public ReadOnly Property AliColumn() As DataColumn
      Get
        Return dcAli
      End Get
    End Property

    Public ReadOnly Property RitenColumn() As DataColumn
      Get
        Return dcRiten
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
    ''' Item casts the stored row, which works because NewRowFromBuilder creates only typed rows; an
    ''' index outside 0 to Count - 1 raises an exception.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_074Row
      Get
        Return CType(Rows(index), _760_074Row)
      End Get
    End Property

    ''' <summary>
    ''' Same rebinding as the dataset's Clone: without InitVars the clone's column fields would not
    ''' point at the clone's own columns.
    ''' </summary>
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_074DataTable = CType(MyBase.Clone, _760_074DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' Returns a detached row that already has its Sys_Identity value; it joins the table only
    ''' through Add_760_074Row.
    ''' </summary>
    Public Function New_760_074Row() As _760_074Row
      Return CType(NewRow, _760_074Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out entirely instead of marking it deleted, so no deletion is left
    ''' for later change tracking.
    ''' </summary>
    Public Sub Remove_760_074Row(ByVal row As _760_074Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Adding checks MaxLength, the non-null columns and the primary key, and raises an exception
    ''' on any violation.
    ''' </summary>
    Public Sub Add_760_074Row(ByVal row As _760_074Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Lets For Each run over the table directly; the items come back as DataRow and need a cast to
    ''' _760_074Row.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' With GetRowType, makes every row the table creates, whether by NewRow, loading or merging, a
    ''' _760_074Row.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_074Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_074Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiavePadreMov As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_074Row
      ' Rows.Find needs the primary key from the table's InitClass, and the values must follow
      ' bridator column order: the four Chiave keys, then Sys_NumArc, then Sys_Identity. Nothing is
      ' returned when no row matches.
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiavePadreMov, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_074Row)
    End Function
  End Class
#End Region


#Region "DataRow _760_074"
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_074Row
    Inherits DataRowBase
    ''' <summary>
    ''' Typed owning table, cached by the constructor and read by every property to get its column.
    ''' </summary>
    Private dt760_074 As _760_074DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The typed table is cached once so every property reads bridator column objects without
      ' casting again.
      Me.dt760_074 = CType(Me.Table, _760_074DataTable)

    End Sub

    ''' <summary>
    ''' Each getter reads the field through the column object and passes the column name to the base
    ''' helper. Each setter passes the current value, the new value and the column name to SetField.
    ''' </summary>
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.FLAGColumn), dt760_074.FLAGColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.FLAGColumn), value, dt760_074.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.DatVarColumn), dt760_074.DatVarColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.DatVarColumn), value, dt760_074.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.OraVarColumn), dt760_074.OraVarColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.OraVarColumn), value, dt760_074.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.FlagEditColumn), dt760_074.FlagEditColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.FlagEditColumn), value, dt760_074.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.ChiavePadreDicColumn), dt760_074.ChiavePadreDicColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.ChiavePadreDicColumn), value, dt760_074.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.ChiavePadreCustomColumn), dt760_074.ChiavePadreCustomColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.ChiavePadreCustomColumn), value, dt760_074.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreMov() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.ChiavePadreMovColumn), dt760_074.ChiavePadreMovColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.ChiavePadreMovColumn), value, dt760_074.ChiavePadreMovColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.ChiaveCustomColumn), dt760_074.ChiaveCustomColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.ChiaveCustomColumn), value, dt760_074.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As Int16
      Get
        Return Me.GetFieldShort(Me(dt760_074.CalcoloColumn), dt760_074.CalcoloColumn.ColumnName)

      End Get
      Set(ByVal value As Int16)
        Me.SetField(Me(dt760_074.CalcoloColumn), value, dt760_074.CalcoloColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The plain Somme getter passes False as GetFieldDec's third argument; the overload below lets
    ''' the caller choose that flag.
    ''' </summary>
    Public Property Somme() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_074.SommeColumn), dt760_074.SommeColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(dt760_074.SommeColumn), value, dt760_074.SommeColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property Somme(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_074.SommeColumn), dt760_074.SommeColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Ali() As Int16
      Get
        Return Me.GetFieldShort(Me(dt760_074.AliColumn), dt760_074.AliColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Only 0 to 4 pass. The value's text is searched for inside the list, and since the digits
        ' are separated by "|", no multi-digit or negative text can match. For example, 7 or 12
        ' shows a message and exits, leaving the field unchanged without raising an error.
        If Not "0|1|2|3|4".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ali della tabella 760_074", value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt760_074.AliColumn), value, dt760_074.AliColumn.ColumnName)
      End Set
    End Property

    Public Property Riten() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_074.RitenColumn), dt760_074.RitenColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        Me.SetField(Me(dt760_074.RitenColumn), value, dt760_074.RitenColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same as the Somme overload: the caller's flag goes to GetFieldDec in place of the False used
    ''' by the plain getter.
    ''' </summary>
    Public ReadOnly Property Riten(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_074.RitenColumn), dt760_074.RitenColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt760_074.Sys_NumArcColumn), dt760_074.Sys_NumArcColumn.ColumnName)

      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_074.Sys_NumArcColumn), value, dt760_074.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Normally filled by the autoincrement; a value set by hand is part of the primary key and can
    ''' clash with another row.
    ''' </summary>
    Public Property Sys_Identity() As Integer
      Get
        Return Me.GetFieldInt(Me(dt760_074.Sys_IdentityColumn), dt760_074.Sys_IdentityColumn.ColumnName)

      End Get
      Set(ByVal value As Integer)
        Me.SetField(Me(dt760_074.Sys_IdentityColumn), value, dt760_074.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Must be assigned before the row is added, because the column rejects nulls and has no
    ''' default.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return Me.GetFieldInt(Me(dt760_074.Sys_NumDicColumn), dt760_074.Sys_NumDicColumn.ColumnName)

      End Get
      Set(ByVal value As Integer)
        Me.SetField(Me(dt760_074.Sys_NumDicColumn), value, dt760_074.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


  End Class
#End Region

End Class
#End If
