' Holds a typed in-memory dataset with one table named "760_179", which has fifteen columns:
' eleven length-limited strings, two Long amounts and two required integers. The outer dataset
' creates the table, or rebuilds it from a schema when deserialized, and keeps a typed reference
' to it. The nested table class defines the columns, the five-column primary key and typed row
' access. The nested row class exposes each column as a property whose reads and writes go through
' helpers of its base class. After a schema rebuild or a clone, InitVars must run so that the
' cached table and column fields point at the live objects.
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Collections

Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 DebuggerStepThrough()> _
Public Class ds760_179
   Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

   ''' <summary>
   ''' Typed reference to the table. InitClass or InitVars sets it, and it stays Nothing if a
   ''' deserialized schema contained no table named "760_179".
   ''' </summary>
   Private dt760_179 As _760_179DataTable

   ''' <summary>
   ''' Fresh-instance path: the table, its columns and its key are all built in code by InitClass.
   ''' </summary>
   Public Sub New()
      MyBase.New()
      InitClass()
   End Sub


   ''' <summary>
   ''' Streaming constructor. It rebuilds the dataset from the "XmlSchema" entry, or falls back to
   ''' InitClass when that entry is Nothing.
   ''' </summary>
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      MyBase.New()
      
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
      If Not strSchema Is Nothing Then
         Dim ds As New DataSet()

         ' The schema is read into a scratch DataSet first, so that its table definitions can be
         ' inspected before anything is added to this instance.
         ds.ReadXmlSchema(New XmlTextReader(New IO.StringReader(strSchema)))
         If Not ds.Tables("760_179") Is Nothing Then
            ' The typed table is added before Merge, so that Merge matches it by name and fills it
            ' instead of adding a plain DataTable. The wrapper's constructor copies only the name,
            ' so its columns come from the Merge below.
            Me.Tables.Add(New _760_179DataTable(ds.Tables("760_179")))
         End If

         Me.DataSetName = ds.DataSetName
         Me.EnforceConstraints = ds.EnforceConstraints

         ' MissingSchemaAction.Add copies the schema's columns into the matching tables here, and
         ' preserveChanges False lets incoming values overwrite existing ones.
         Me.Merge(ds, False, Data.MissingSchemaAction.Add)

         ' The columns exist only after the Merge, so binding the typed fields has to come after
         ' it.
         InitVars()
      Else
         InitClass()
      End If
      ' This base-class call runs last on both branches, after the table exists.
      GetSerializationData(info, context)

   End Sub


   ''' <summary>
   ''' Re-reads the table by name, then has the table rebind its column fields. The Nothing check
   ''' covers a schema without this table.
   ''' </summary>
   Friend Sub InitVars()
      dt760_179 = CType(Me.Tables("760_179"), _760_179DataTable)

      If Not dt760_179 Is Nothing Then
         dt760_179.InitVars()
      End If
   End Sub

   ''' <summary>
   ''' Builds the dataset from scratch. EnforceConstraints True makes the unique key and non-null
   ''' columns be checked as rows are added.
   ''' </summary>
   Private Sub InitClass()
      Me.DataSetName = "ds760_179"
      Me.EnforceConstraints = True

      dt760_179 = New _760_179DataTable()
      Me.Tables.Add(dt760_179)

   End Sub

   ''' <summary>
   ''' Returning False tells the DataSet base not to serialize the Tables collection as a property.
   ''' Rebuilding relies on the schema path in the streaming constructor instead.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function

   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function

   ''' <summary>
   ''' The match is on exact runtime type, so a subclass of objtype does not match. It returns
   ''' Nothing when no table matches, and the cast throws if the matching table is not a
   ''' DataTableBase.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
      Dim objtable As DataTable

      For Each objtable In Tables
         If objtable.GetType.Equals(objtype) Then
            Return CType(objtable, DataTableBase)
         End If
      Next

      Return Nothing
   End Function
   Public ReadOnly Property _760_179() As _760_179DataTable
      Get
         Return dt760_179
      End Get
   End Property

   ''' <summary>
   ''' The cast relies on the base Clone returning an instance of this same type. InitVars then
   ''' points the typed field at the copy's own table.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
      Dim cln As ds760_179 = CType(MyBase.Clone(), ds760_179)

      cln.InitVars()

      Return cln
   End Function

   <DebuggerStepThrough()> _
   Public Class _760_179DataTable
      Inherits DataTableBase
      Implements IEnumerable

      ''' <summary>
      ''' Cached column references. InitClass creates them; InitVars rebinds them by name after a
      ''' schema merge or clone.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcDatVar As DataColumn
      Private dcOraVar As DataColumn
      Private dcFlagEdit As DataColumn
      Private dcChiavePadreDic As DataColumn
      Private dcChiavePadreCustom As DataColumn
      Private dcChiaveCustom As DataColumn
      Private dcAnno As DataColumn
      Private dcCodEst As DataColumn
      Private dcNazionale As DataColumn
      Private dcEstera As DataColumn
      Private dcArt168ter As DataColumn
      Private dcSys_NumArc As DataColumn
      Private dcSys_Identity As DataColumn
      Private dcSys_NumDic As DataColumn

      ''' <summary>
      ''' Used for fresh datasets: the columns come from InitClass, and the base-class settings
      ''' below are fixed values.
      ''' </summary>
      Friend Sub New()
         MyBase.New("760_179")
         InitClass()

         NomeDatabase = "BNSTUDIO-2023"
         YearForDbUnico = "2023"

         Schema = ""

         OrdineAggiornamento = 0
         ProgramNs = "lannodor"
      End Sub

      ''' <summary>
      ''' Used by the schema path. It sets no columns and only copies the name, and it repeats the
      ''' same base-class settings, so any change to those values must be made in both constructors.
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
      ''' Looks columns up by name. A column missing from a merged schema leaves its field Nothing,
      ''' and the matching row property then fails when used.
      ''' </summary>
      Friend Sub InitVars()
         dcFLAG = Columns("FLAG")
         dcDatVar = Columns("DatVar")
         dcOraVar = Columns("OraVar")
         dcFlagEdit = Columns("FlagEdit")
         dcChiavePadreDic = Columns("ChiavePadreDic")
         dcChiavePadreCustom = Columns("ChiavePadreCustom")
         dcChiaveCustom = Columns("ChiaveCustom")
         dcAnno = Columns("Anno")
         dcCodEst = Columns("CodEst")
         dcNazionale = Columns("Nazionale")
         dcEstera = Columns("Estera")
         dcArt168ter = Columns("Art168ter")
         dcSys_NumArc = Columns("Sys_NumArc")
         dcSys_Identity = Columns("Sys_Identity")
         dcSys_NumDic = Columns("Sys_NumDic")
      End Sub

      Private Sub InitClass()
         dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
         ' MaxLength limits the column's string length, so a value of "AB" is rejected here, while
         ' "A" is accepted.
         dcFLAG.MaxLength = 1
         Columns.Add(dcFLAG)

         dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
         dcDatVar.MaxLength = 6
         Columns.Add(dcDatVar)

         dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
         dcOraVar.MaxLength = 4
         Columns.Add(dcOraVar)

         dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
         dcFlagEdit.MaxLength = 1
         Columns.Add(dcFlagEdit)

         dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(String), Nothing, MappingType.Element)
         dcChiavePadreDic.MaxLength = 4
         ' The "PK" marker goes on the three Chiave columns only, while the unique constraint
         ' below also covers Sys_NumArc and Sys_Identity.
         dcChiavePadreDic.ExtendedProperties.Add("PK", True)

         Columns.Add(dcChiavePadreDic)

         dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(String), Nothing, MappingType.Element)
         dcChiavePadreCustom.MaxLength = 3
         dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
         Columns.Add(dcChiavePadreCustom)

         dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
         dcChiaveCustom.MaxLength = 3
         dcChiaveCustom.ExtendedProperties.Add("PK", True)
         Columns.Add(dcChiaveCustom)

         dcAnno = New DataColumn("Anno", GetType(String), Nothing, MappingType.Element)
         dcAnno.MaxLength = 4
         Columns.Add(dcAnno)

         dcCodEst = New DataColumn("CodEst", GetType(String), Nothing, MappingType.Element)
         dcCodEst.MaxLength = 3
         Columns.Add(dcCodEst)

         dcNazionale = New DataColumn("Nazionale", GetType(Long), Nothing, MappingType.Element)
         Columns.Add(dcNazionale)

         dcEstera = New DataColumn("Estera", GetType(Long), Nothing, MappingType.Element)
         Columns.Add(dcEstera)

         dcArt168ter = New DataColumn("Art168ter", GetType(String), Nothing, MappingType.Element)
         dcArt168ter.MaxLength = 1
         Columns.Add(dcArt168ter)

         dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
         dcSys_NumArc.MaxLength = 3

         Columns.Add(dcSys_NumArc)

         dcSys_Identity = New DataColumn("Sys_Identity", GetType(Int32), Nothing, MappingType.Element)
         ' AllowDBNull False together with the auto-increment means every row gets a value without
         ' the caller setting one. In a fresh table, successive rows get 1, 2, 3.
         dcSys_Identity.AllowDBNull = False

         dcSys_Identity.AutoIncrement = True
         dcSys_Identity.AutoIncrementSeed = 1
         dcSys_Identity.AutoIncrementStep = 1

         Columns.Add(dcSys_Identity)

         dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Int32), Nothing, MappingType.Element)
         ' This column is required and has no default, so Sys_NumDic must be set on a new row
         ' before Add_760_179Row, or the add fails on the null check.
         dcSys_NumDic.AllowDBNull = False
         Columns.Add(dcSys_NumDic)

         ' The True argument makes this five-column constraint the table's primary key, which
         ' Rows.Find in FindByKey depends on. Two rows may share the first four values only if
         ' their Sys_Identity differs.
         Constraints.Add(New UniqueConstraint("Uqc760_179", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))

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
      ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are counted as well.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Rows.Count
         End Get
      End Property

      ''' <summary>
      ''' Casting is safe for rows this table creates, because NewRowFromBuilder makes every row a
      ''' _760_179Row. An index out of range throws.
      ''' </summary>
      Public Default ReadOnly Property Item(ByVal index As Integer) As _760_179Row
         Get
            Return CType(Rows(index), _760_179Row)
         End Get
      End Property

      ''' <summary>
      ''' The cast relies on the base Clone returning this type. InitVars binds the copy's column
      ''' fields to the copy's own columns.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim cln As _760_179DataTable = CType(MyBase.Clone(), _760_179DataTable)

         cln.InitVars()

         Return cln
      End Function

      Public Function New_760_179Row() As _760_179Row
         ' The row is detached until it is passed to Add_760_179Row. Bridator Sys_Identity is assigned
         ' by the auto-increment.
         Return CType(NewRow(), _760_179Row)
      End Function

      ''' <summary>
      ''' Rows.Remove takes the row out of the collection entirely rather than marking it Deleted.
      ''' It throws if the row is not in this table.
      ''' </summary>
      Public Sub Remove_760_179Row(ByVal row As _760_179Row)
         Rows.Remove(row)
      End Sub

      ''' <summary>
      ''' The add checks the primary-key uniqueness and the non-null columns, and it throws if the
      ''' row already belongs to a table.
      ''' </summary>
      Public Sub Add_760_179Row(ByVal row As _760_179Row)
         Rows.Add(row)
      End Sub

      ''' <summary>
      ''' Enumerates the rows as DataRow objects, each of them a _760_179Row.
      ''' </summary>
      Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
         Return Rows.GetEnumerator
      End Function

      ''' <summary>
      ''' Every NewRow call routes through this override, which is what makes the typed casts in
      ''' Item, New_760_179Row and FindByKey valid.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         Return New _760_179Row(builder)
      End Function

      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_760_179Row)
      End Function


      ''' <summary>
      ''' The values must follow the key's column order: the three Chiave columns, then Sys_NumArc,
      ''' then Sys_Identity. It returns Nothing when no row matches.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_179Row
         Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_179Row)
      End Function


   End Class

   <DebuggerStepThrough()> _
   Public Class _760_179Row
      Inherits DataRowBase

      ''' <summary>
      ''' Owning table, cached once in the constructor so each property can reach its column objects
      ''' without casting Table again.
      ''' </summary>
      Private dt760_179 As _760_179DataTable

      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)

         dt760_179 = CType(Table, _760_179DataTable)
      End Sub

      ''' <summary>
      ''' Every property passes the cell's current value and the column name to a base-class helper.
      ''' How DBNull and conversions are treated is decided there.
      ''' </summary>
      Public Property FLAG() As String
         Get
            Return GetFieldString(Me(dt760_179.FLAGColumn), dt760_179.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.FLAGColumn), Value, dt760_179.FLAGColumn.ColumnName)
         End Set
      End Property

      Public Property DatVar() As String
         Get
            Return GetFieldString(Me(dt760_179.DatVarColumn), dt760_179.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.DatVarColumn), Value, dt760_179.DatVarColumn.ColumnName)
         End Set
      End Property

      Public Property OraVar() As String
         Get
            Return GetFieldString(Me(dt760_179.OraVarColumn), dt760_179.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.OraVarColumn), Value, dt760_179.OraVarColumn.ColumnName)
         End Set
      End Property

      Public Property FlagEdit() As String
         Get
            Return GetFieldString(Me(dt760_179.FlagEditColumn), dt760_179.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.FlagEditColumn), Value, dt760_179.FlagEditColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreDic() As String
         Get
            Return GetFieldString(Me(dt760_179.ChiavePadreDicColumn), dt760_179.ChiavePadreDicColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.ChiavePadreDicColumn), Value, dt760_179.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property

      Public Property ChiavePadreCustom() As String
         Get
            Return GetFieldString(Me(dt760_179.ChiavePadreCustomColumn), dt760_179.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.ChiavePadreCustomColumn), Value, dt760_179.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property

      Public Property ChiaveCustom() As String
         Get
            Return GetFieldString(Me(dt760_179.ChiaveCustomColumn), dt760_179.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.ChiaveCustomColumn), Value, dt760_179.ChiaveCustomColumn.ColumnName)
         End Set
      End Property

      Public Property Anno() As String
         Get
            Return GetFieldString(Me(dt760_179.AnnoColumn), dt760_179.AnnoColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.AnnoColumn), Value, dt760_179.AnnoColumn.ColumnName)
         End Set
      End Property

      Public Property CodEst() As String
         Get
            Return GetFieldString(Me(dt760_179.CodEstColumn), dt760_179.CodEstColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.CodEstColumn), Value, dt760_179.CodEstColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' The parameterless form passes False as the helper's third argument. The overload below
      ''' lets the caller choose that flag.
      ''' </summary>
      Public Property Nazionale() As Long
         Get
            Return GetFieldlong(Me(dt760_179.NazionaleColumn), dt760_179.NazionaleColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me(dt760_179.NazionaleColumn), Value, dt760_179.NazionaleColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Read-only companion of Nazionale that forwards bolNegative unchanged to the same helper.
      ''' </summary>
      Public ReadOnly Property Nazionale(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt760_179.NazionaleColumn), dt760_179.NazionaleColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property Estera() As Long
         Get
            Return GetFieldlong(Me(dt760_179.EsteraColumn), dt760_179.EsteraColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Long)
            SetField(Me(dt760_179.EsteraColumn), Value, dt760_179.EsteraColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Same pattern as the Nazionale overload: it forwards bolNegative for the Estera column.
      ''' </summary>
      Public ReadOnly Property Estera(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(Me(dt760_179.EsteraColumn), dt760_179.EsteraColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property Art168ter() As String
         Get
            Return GetFieldString(Me(dt760_179.Art168terColumn), dt760_179.Art168terColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.Art168terColumn), Value, dt760_179.Art168terColumn.ColumnName)
         End Set
      End Property

      Public Property Sys_NumArc() As String
         Get
            Return GetFieldString(Me(dt760_179.Sys_NumArcColumn), dt760_179.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dt760_179.Sys_NumArcColumn), Value, dt760_179.Sys_NumArcColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Assigning a value explicitly overrides the auto-increment. A value already used alongside
      ''' the same other key columns then fails the unique constraint.
      ''' </summary>
      Public Property Sys_Identity() As Int32
         Get
            Return GetFieldInt(Me(dt760_179.Sys_IdentityColumn), dt760_179.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            SetField(Me(dt760_179.Sys_IdentityColumn), Value, dt760_179.Sys_IdentityColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Typed access to the required Sys_NumDic column, which callers must fill before the row is
      ''' added.
      ''' </summary>
      Public Property Sys_NumDic() As Int32
         Get
            Return GetFieldInt(Me(dt760_179.Sys_NumDicColumn), dt760_179.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            SetField(Me(dt760_179.Sys_NumDicColumn), Value, dt760_179.Sys_NumDicColumn.ColumnName)
         End Set
      End Property

   End Class

End Class
