' Defines a typed DataSet holding one table named 760_130, with its typed table and typed row
' classes built on the DataSetBase, DataTableBase and DataRowBase types. A new instance builds the
' table and its sixteen columns in code. A deserialized instance instead rebuilds the table from
' the XmlSchema string in the SerializationInfo, merges that schema in and then loads the stored
' contents. The dataset caches its table and the table caches each column, so InitVars must
' refresh those references whenever the collections are replaced, as after cloning or
' deserialization. Rows come from NewRow, which the table redirects to the typed row class, and
' are located by a five-column primary key.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase


<Serializable(), _
DebuggerStepThrough()> _
Public Class ds760_130
   Inherits DataSetBase

   ''' <summary>
   ''' Cached reference to the typed table, set by InitClass or InitVars and returned by the
   ''' _760_130 property; it is Nothing when the dataset holds no table with that name.
   ''' </summary>
   Private dt760_130 As _760_130DataTable

#Region " COSTRUTTORI "

   ''' <summary>
   ''' Builds the default shape: InitClass creates and adds the typed table with all its columns and
   ''' its key.
   ''' </summary>
   Public Sub New()
      MyBase.New()
      InitClass()
   End Sub

   ''' <summary>
   ''' Deserialization constructor. With a schema, the typed table is created from the schema's
   ''' table only to take its name, the Merge then supplies its columns, and InitVars binds the
   ''' cached fields to them; without a schema InitClass builds the default table. In both paths
   ''' GetSerializationData runs last, so the table already exists when the stored contents are
   ''' loaded.
   ''' </summary>
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      MyBase.New()
      ' The XmlSchema entry must be present in info, since SerializationInfo.GetValue throws a
      ' SerializationException for a missing name.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

      If Not (strSchema Is Nothing) Then
         Dim ds As New DataSet()
         ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
         ' Only a table named exactly 760_130 is wrapped as the typed table; any other table in
         ' the schema reaches this dataset only through the Merge below, as a plain table.
         If (Not (ds.Tables("760_130")) Is Nothing) Then
            Me.Tables.Add(New _760_130DataTable(ds.Tables("760_130")))
         End If
         Me.DataSetName = ds.DataSetName
         Me.EnforceConstraints = ds.EnforceConstraints
         ' MissingSchemaAction.Add lets the merge add the schema's columns to the typed table,
         ' whose copy constructor created it with none.
         Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
         ' Must follow the merge, because the column fields are looked up by name and would stay
         ' Nothing before the columns exist.
         InitVars()
      Else
         InitClass()
      End If
      GetSerializationData(info, context)

   End Sub

   ''' <summary>
   ''' Rebinds the cached table field by name and then asks the table to rebind its column fields.
   ''' If no table named 760_130 exists the field stays Nothing and nothing else happens; a table of
   ''' that name that is not of the typed class makes the CType throw.
   ''' </summary>
   Friend Sub InitVars()
      dt760_130 = CType(Me.Tables("760_130"), _760_130DataTable)
      If Not dt760_130 Is Nothing Then dt760_130.InitVars()

   End Sub

   ''' <summary>
   ''' Sets the dataset name and EnforceConstraints, then creates the typed table through its
   ''' parameterless constructor, which also builds its columns and key.
   ''' </summary>
   Private Sub InitClass()

      Me.DataSetName = "ds760_130"
      Me.EnforceConstraints = True

      dt760_130 = New _760_130DataTable()
      Me.Tables.Add(dt760_130)

   End Sub

#End Region
#Region " SHOULD "

   ''' <summary>
   ''' Returning False here and for Relations tells code that consults these methods not to write
   ''' the two collections out as properties, since InitClass recreates them.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function

   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function

#End Region
#Region " ROUTINES CUSTOM "

   'questa routine mi riporta una tabella a seconda del tipo della table
   'server per recuperare una table senza passare per il nome della tabella

   Public Function GetTabellaByType(ByVal objtype As System.Type) As _
                  Bridator.Framework.Base.Serv_DefBase.DataTableBase


      ' Compares the exact runtime type of each table with objtype, so a subclass of objtype does
      ' not match. The first match is cast to DataTableBase, which throws if that table does not
      ' derive from it. Nothing is returned when no table matches, including when objtype is
      ' Nothing.
      Dim dt As DataTable
      For Each dt In Me.Tables
         If Object.Equals(dt.GetType, objtype) Then
            Return CType(dt, Bridator.Framework.Base.Serv_DefBase.DataTableBase)
         End If
      Next
      Return Nothing

   End Function

#End Region
#Region " PROPERTIES "

   ''' <summary>
   ''' Returns Nothing after deserialization from a schema that lacks the 760_130 table.
   ''' </summary>
   Public ReadOnly Property _760_130() As _760_130DataTable
      Get
         Return dt760_130
      End Get
   End Property

#End Region
#Region " CLONE "

   'routine per la clonazione
   Public Overrides Function Clone() As DataSet
      ' MyBase.Clone builds a new instance of this class with the copied schema. InitVars then
      ' points the cached table field, and that table's column fields, at the table the clone
      ' actually holds.
      Dim cln As ds760_130 = CType(MyBase.Clone, ds760_130)
      cln.InitVars()
      Return cln
   End Function

#End Region
   ''' <summary>
   ''' Typed table that exposes each column through a property, builds its schema in InitClass and
   ''' hands out _760_130Row instances from NewRow.
   ''' </summary>
   <DebuggerStepThrough()> Public Class _760_130DataTable
      Inherits DataTableBase
      Implements IEnumerable


      ''' <summary>
      ''' Column fields read by the property getters; InitClass sets them while creating the
      ''' columns, and InitVars re-reads them by name from Columns.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcCalcolo As DataColumn
      Private dcAnno As DataColumn
      Private dcCodEst As DataColumn
      Private dcNazionale As DataColumn
      Private dcEstera As DataColumn
      Private dcArt168ter As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn


      ''' <summary>
      ''' Builds the full schema first. The base-class settings assigned after it are the same in
      ''' both constructors and must be kept in step.
      ''' </summary>
      Friend Sub New()
         MyBase.New("760_130")
         InitClass()
         NomeDatabase = "TELROTRO-2023"
         YearForDbUnico = "2023"
         Schema = ""
         OrdineAggiornamento = 0
         ProgramNs = "lannodor"
      End Sub
      ''' <summary>
      ''' Takes only the given table's name; no columns or constraints are copied. The caller must
      ''' add the columns (ds760_130 does it with Merge) and then call InitVars before any column
      ''' property is used.
      ''' </summary>
      Friend Sub New(ByVal table As DataTable)
         MyBase.New(table.TableName)
         NomeDatabase = "TELROTRO-2023"
         YearForDbUnico = "2023"
         Schema = ""
         OrdineAggiornamento = 0
         ProgramNs = "lannodor"
      End Sub
      ''' <summary>
      ''' Looks up each column by name; a name missing from Columns leaves its field Nothing, and
      ''' the matching property then returns Nothing.
      ''' </summary>
      Friend Sub InitVars()
         dcFLAG = Me.Columns("FLAG")
         dcDatVar = Me.Columns("DatVar")
         dcOraVar = Me.Columns("OraVar")
         dcFlagEdit = Me.Columns("FlagEdit")
         dcChiavePadreDic = Me.Columns("ChiavePadreDic")
         dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
         dcChiaveCustom = Me.Columns("ChiaveCustom")
         dcCalcolo = Me.Columns("Calcolo")
         dcAnno = Me.Columns("Anno")
         dcCodEst = Me.Columns("CodEst")
         dcNazionale = Me.Columns("Nazionale")
         dcEstera = Me.Columns("Estera")
         dcArt168ter = Me.Columns("Art168ter")
         dcSys_NumArc = Me.Columns("Sys_NumArc")
         dcSys_Identity = Me.Columns("Sys_Identity")
         dcSys_NumDic = Me.Columns("Sys_NumDic")

      End Sub

      ''' <summary>
      ''' Creates the sixteen columns in order. MaxLength limits the stored string length: assigning
      ''' a two-character string to FLAG, whose limit is 1, throws an ArgumentException.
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
         ' The three Chiave columns carry an extended property PK set to True; nothing in this
         ' class reads it.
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
         dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         Me.Columns.Add(dcCalcolo)
         dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcAnno.MaxLength = 4
         Me.Columns.Add(dcAnno)
         dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcCodEst.MaxLength = 3
         Me.Columns.Add(dcCodEst)
         dcNazionale = New DataColumn("Nazionale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         Me.Columns.Add(dcNazionale)
         dcEstera = New DataColumn("Estera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         Me.Columns.Add(dcEstera)
         dcArt168ter = New DataColumn("Art168ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcArt168ter.MaxLength = 1
         Me.Columns.Add(dcArt168ter)
         dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcSys_NumArc.MaxLength = 3
         Me.Columns.Add(dcSys_NumArc)
         ' Identity values start at 1 and rise by 1, so the first three rows created get 1, 2 and
         ' 3; the column also rejects DBNull.
         dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         dcSys_Identity.AllowDBNull = False
         dcSys_Identity.AutoIncrement = True
         dcSys_Identity.AutoIncrementSeed = 1
         dcSys_Identity.AutoIncrementStep = 1
         Me.Columns.Add(dcSys_Identity)
         ' Sys_NumDic has no default value and rejects DBNull, so it must be set on a new row
         ' before Add_760_130Row, or the add throws a NoNullAllowedException.
         dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         dcSys_NumDic.AllowDBNull = False
         Me.Columns.Add(dcSys_NumDic)
         ' The True argument makes these five columns the table's PrimaryKey, which Rows.Find in
         ' FindByKey needs. Because Sys_Identity is in the key and auto-increments, two rows that
         ' share the other four values still differ; a duplicate of the full key throws a
         ' ConstraintException.
         Me.Constraints.Add(New UniqueConstraint("Uqc760_130", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

      End Sub

#Region " PROPERTIES "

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
      Public ReadOnly Property CalcoloColumn() As DataColumn
         Get
            Return dcCalcolo
         End Get
      End Property
      Public ReadOnly Property AnnoColumn() As DataColumn
         Get
            Return dcAnno
         End Get
      End Property
      Public ReadOnly Property CodEstColumn() As DataColumn
         Get
            Return dcCodEst
         End Get
      End Property
      Public ReadOnly Property NazionaleColumn() As DataColumn
         Get
            Return dcNazionale
         End Get
      End Property
      Public ReadOnly Property EsteraColumn() As DataColumn
         Get
            Return dcEstera
         End Get
      End Property
      Public ReadOnly Property Art168terColumn() As DataColumn
         Get
            Return dcArt168ter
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
      ''' Counts every entry in Rows, including rows marked Deleted that are still held until
      ''' changes are accepted.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Me.Rows.Count
         End Get
      End Property

      ''' <summary>
      ''' The index is a zero-based position in Rows; any index outside 0 to Count - 1 throws.
      ''' </summary>
      Public Default ReadOnly Property Item(ByVal index As Integer) As _760_130Row
         Get
            Return CType(Me.Rows(index), _760_130Row)
         End Get
      End Property

#End Region
#Region " CLONE "

      ''' <summary>
      ''' Same rebinding as the dataset's Clone: the copy's column fields must point at its own
      ''' columns, not at this table's columns.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim cln As _760_130DataTable = CType(MyBase.Clone, _760_130DataTable)
         cln.InitVars()
         Return cln
      End Function

#End Region

#Region " NEW "

      ''' <summary>
      ''' NewRow goes through NewRowFromBuilder, so the result is a _760_130Row. It is detached,
      ''' already carries its next Sys_Identity value, and joins the table only through
      ''' Add_760_130Row.
      ''' </summary>
      Public Function New_760_130Row() As _760_130Row
         Return CType(Me.NewRow, _760_130Row)
      End Function

#End Region
#Region " REMOVE "

      ''' <summary>
      ''' Rows.Remove drops the row at once, without leaving it in the Deleted state that change
      ''' tracking would report.
      ''' </summary>
      Public Sub Remove_760_130Row(ByVal row As _760_130Row)
         Me.Rows.Remove(row)

      End Sub

#End Region
#Region " ADD "

      ''' <summary>
      ''' Adding checks the column rules and the unique key, so a missing Sys_NumDic or a duplicate
      ''' key makes it throw.
      ''' </summary>
      Public Sub Add_760_130Row(ByVal row As _760_130Row)
         Me.Rows.Add(row)

      End Sub

#End Region
#Region " GetEnumerator "

      ''' <summary>
      ''' Yields the rows as DataRow objects in Rows order; callers must cast each one to
      ''' _760_130Row.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Me.Rows.GetEnumerator
      End Function

#End Region

      ''' <summary>
      ''' This override and GetRowType make every row the table creates a _760_130Row.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         Return New _760_130Row(builder)
      End Function

      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_760_130Row)
      End Function

#Region " FIND "


      ''' <summary>
      ''' Arguments follow the key's column order. Returns Nothing when no row matches. For example,
      ''' FindByKey(a, b, c, d, 3) finds the row whose five key values equal those; while identities
      ''' are left to auto-increment, that is the third row created.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_130Row
         Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_130Row)
      End Function

#End Region
   End Class

   ''' <summary>
   ''' Typed row. Each property reads and writes bridator column through the DataRowBase helpers,
   ''' using the column name.
   ''' </summary>
   <DebuggerStepThrough()> Public Class _760_130Row
      Inherits DataRowBase

      ''' <summary>
      ''' Owning typed table, cached at construction so each property can reach its column objects.
      ''' </summary>
      Private dt760_130 As _760_130DataTable

      ''' <summary>
      ''' Reached through NewRowFromBuilder, where Me.Table is the typed table that the cast
      ''' expects.
      ''' </summary>
      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)
         dt760_130 = CType(Me.Table, _760_130DataTable)
      End Sub
      ''' <summary>
      ''' Each property passes the current column value and the column name to the DataRowBase
      ''' helpers. The getter matches the column type: GetFieldShort for Calcolo, GetFieldlong for
      ''' the Int64 columns and GetFieldInt for the Int32 ones.
      ''' </summary>
      Public Property FLAG() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.FLAGColumn), dt760_130.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.FLAGColumn), Value, dt760_130.FLAGColumn.ColumnName)
         End Set
      End Property
      Public Property DatVar() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.DatVarColumn), dt760_130.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.DatVarColumn), Value, dt760_130.DatVarColumn.ColumnName)
         End Set
      End Property
      Public Property OraVar() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.OraVarColumn), dt760_130.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.OraVarColumn), Value, dt760_130.OraVarColumn.ColumnName)
         End Set
      End Property
      Public Property FlagEdit() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.FlagEditColumn), dt760_130.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.FlagEditColumn), Value, dt760_130.FlagEditColumn.ColumnName)
         End Set
      End Property
      Public Property ChiavePadreDic() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.ChiavePadreDicColumn), dt760_130.ChiavePadreDicColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.ChiavePadreDicColumn), Value, dt760_130.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property
      Public Property ChiavePadreCustom() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.ChiavePadreCustomColumn), dt760_130.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.ChiavePadreCustomColumn), Value, dt760_130.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property
      Public Property ChiaveCustom() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.ChiaveCustomColumn), dt760_130.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.ChiaveCustomColumn), Value, dt760_130.ChiaveCustomColumn.ColumnName)
         End Set
      End Property
      Public Property Calcolo() As Int16
         Get
            Return Me.GetFieldShort(Me(dt760_130.CalcoloColumn), dt760_130.CalcoloColumn.ColumnName)
         End Get
         Set(ByVal Value As Int16)
            Me.SetField(Me(dt760_130.CalcoloColumn), Value, dt760_130.CalcoloColumn.ColumnName)
         End Set
      End Property
      Public Property Anno() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.AnnoColumn), dt760_130.AnnoColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.AnnoColumn), Value, dt760_130.AnnoColumn.ColumnName)
         End Set
      End Property
      Public Property CodEst() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.CodEstColumn), dt760_130.CodEstColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.CodEstColumn), Value, dt760_130.CodEstColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' The parameterless getter passes False as the last GetFieldlong argument; the overload
      ''' below lets the caller choose that flag.
      ''' </summary>
      Public Property Nazionale() As Int64
         Get
            Return Me.GetFieldlong(Me(dt760_130.NazionaleColumn), dt760_130.NazionaleColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Int64)
            Me.SetField(Me(dt760_130.NazionaleColumn), Value, dt760_130.NazionaleColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Read-only overload over the same Nazionale column; it differs from the plain getter only
      ''' in the flag passed to GetFieldlong.
      ''' </summary>
      Public ReadOnly Property Nazionale(ByVal bolNegative As Boolean) As Int64
         Get
            Return Me.GetFieldlong(Me(dt760_130.NazionaleColumn), dt760_130.NazionaleColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Estera() As Int64
         Get
            Return Me.GetFieldlong(Me(dt760_130.EsteraColumn), dt760_130.EsteraColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Int64)
            Me.SetField(Me(dt760_130.EsteraColumn), Value, dt760_130.EsteraColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' Same pairing as Nazionale, passing the caller's flag to GetFieldlong for the Estera
      ''' column.
      ''' </summary>
      Public ReadOnly Property Estera(ByVal bolNegative As Boolean) As Int64
         Get
            Return Me.GetFieldlong(Me(dt760_130.EsteraColumn), dt760_130.EsteraColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Art168ter() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.Art168terColumn), dt760_130.Art168terColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            Me.SetField(Me(dt760_130.Art168terColumn), Value, dt760_130.Art168terColumn.ColumnName)
         End Set
      End Property
      Public Property Sys_NumArc() As String
         Get
            Return Me.GetFieldString(Me(dt760_130.Sys_NumArcColumn), dt760_130.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            ' Sys_NumArc is part of the primary key, so changing it on a row already in the table
            ' throws if the change produces a duplicate key.
            Me.SetField(Me(dt760_130.Sys_NumArcColumn), Value, dt760_130.Sys_NumArcColumn.ColumnName)
         End Set
      End Property
      Public Property Sys_Identity() As Int32
         Get
            Return Me.GetFieldInt(Me(dt760_130.Sys_IdentityColumn), dt760_130.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            ' Assigning Sys_Identity by hand replaces the auto-increment value; on a row already
            ' added, the new value must keep the five-column key unique.
            Me.SetField(Me(dt760_130.Sys_IdentityColumn), Value, dt760_130.Sys_IdentityColumn.ColumnName)
         End Set
      End Property
      Public Property Sys_NumDic() As Int32
         Get
            Return Me.GetFieldInt(Me(dt760_130.Sys_NumDicColumn), dt760_130.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            ' Must be assigned before the row is added, because the column rejects DBNull and has
            ' no default value.
            Me.SetField(Me(dt760_130.Sys_NumDicColumn), Value, dt760_130.Sys_NumDicColumn.ColumnName)
         End Set
      End Property

   End Class

End Class
