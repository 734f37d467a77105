' Defines a typed ADO.NET DataSet holding one table of twelve columns, with its typed table and
' row classes nested inside. The dataset is built either from scratch, where InitClass creates the
' table, its columns and its key, or from serialization info, where a saved XML schema is read
' into a plain DataSet and merged in. After a merge, InitVars binds the cached column fields by
' name. Each row caches its owning table and reads and writes cells through those column fields.
' Any path that creates or copies the table must therefore end with the fields bound before rows
' are used.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO


Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Serializable pairs with the protected constructor below, which rebuilds the dataset from
''' SerializationInfo. DebuggerStepThrough keeps the debugger from stepping into these members.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsDB_TabCodAttSoggISA
   Inherits DataSetBase


   ''' <summary>
   ''' Typed reference to the single table, set by InitClass or InitVars and returned by the
   ''' _DB_TabCodAttSoggISA property. It stays Nothing if a deserialized schema had no table of this
   ''' name.
   ''' </summary>
   Private dtDB_TabCodAttSoggISA As _DB_TabCodAttSoggISADataTable


   ''' <summary>
   ''' Builds from scratch: InitClass creates the table with every column and the key already bound,
   ''' so no InitVars call is needed on this path.
   ''' </summary>
   Public Sub New()
      InitClass()
   End Sub
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      ' The schema arrives as a string under the XmlSchema entry. When that value is Nothing, the
      ' else branch builds the default table instead.
      Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)

      If Not (strSchema Is Nothing) Then
         Dim ds As New DataSet

         ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
         ' Only a table with this exact name is carried over. The typed copy constructor takes
         ' just the name, so the new table starts with no columns until Merge adds them.
         If Not (ds.Tables("DB_TabCodAttSoggISA") Is Nothing) Then _
                  Tables.Add(New _DB_TabCodAttSoggISADataTable(ds.Tables("DB_TabCodAttSoggISA")))
         DataSetName = ds.DataSetName
         EnforceConstraints = ds.EnforceConstraints
         ' MissingSchemaAction.Add lets the merge create the columns on the typed table, whose
         ' table-copying constructor adds none of bridator own.
         Merge(ds, False, MissingSchemaAction.Add)
         ' Binds the column fields now that Merge has created the columns. Before this call they
         ' are Nothing, and any row property would fail.
         InitVars()
      Else
         InitClass()
      End If
      ' Loads the serialized row data into whichever table the branches above set up, so it must
      ' run after the schema step.
      GetSerializationData(info, context)
   End Sub


   ''' <summary>
   ''' Columns are looked up by name; a missing column leaves bridator field Nothing. The names must
   ''' match InitClass exactly.
   ''' </summary>
   Friend Sub InitVars()
      dtDB_TabCodAttSoggISA = CType(Tables("DB_TabCodAttSoggISA"), _DB_TabCodAttSoggISADataTable)
      ' Guards the case where the table is absent; indexing Tables by a missing name gives
      ' Nothing, and so does the cast.
      If Not (dtDB_TabCodAttSoggISA Is Nothing) Then _
         dtDB_TabCodAttSoggISA.InitVars()
   End Sub


   Private Sub InitClass()
      DataSetName = "dsDB_TabCodAttSoggISA"
      ' With EnforceConstraints on, the unique key on ChiavePadre is checked as soon as rows are
      ' added or changed, not deferred.
      EnforceConstraints = True
      dtDB_TabCodAttSoggISA = New _DB_TabCodAttSoggISADataTable
      Tables.Add(dtDB_TabCodAttSoggISA)
   End Sub


   ''' <summary>
   ''' Returning False, here and for Relations below, follows the ShouldSerialize convention:
   ''' property-based serializers skip these collections.
   ''' </summary>
   Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
   End Function


   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function


   ''' <summary>
   ''' Matches on the exact runtime type and returns the first table found, or Nothing. For example,
   ''' GetType(_DB_TabCodAttSoggISADataTable) returns the one table, while GetType(DataTableBase)
   ''' returns Nothing because a base type never equals the derived type.
   ''' </summary>
   Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
      Dim objTabella As DataTable

      For Each objTabella In Tables
         If Object.Equals(objTabella.GetType, objtype) Then
            Return CType(objTabella, DataTableBase)
         End If
      Next objTabella
      Return Nothing
   End Function


   Public ReadOnly Property _DB_TabCodAttSoggISA() As _DB_TabCodAttSoggISADataTable
      Get
         Return dtDB_TabCodAttSoggISA
      End Get
   End Property


   ''' <summary>
   ''' The base Clone copies structure without rows. InitVars then points the typed field at the
   ''' clone's own table, not the source's.
   ''' </summary>
   Public Overrides Function Clone() As DataSet
      Dim cln As dsDB_TabCodAttSoggISA = CType(MyBase.Clone(), dsDB_TabCodAttSoggISA)

      cln.InitVars()
      Return cln
   End Function


   ''' <summary>
   ''' Typed table whose column fields are filled either by InitClass, which creates the columns, or
   ''' by InitVars, which finds existing ones by name.
   ''' </summary>
   <DebuggerStepThrough()> _
   Public Class _DB_TabCodAttSoggISADataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

      ''' <summary>
      ''' Cached columns used by the row properties and the public Column accessors. They are
      ''' Nothing until InitClass or InitVars runs.
      ''' </summary>
      Private dcFLAG As DataColumn
      Private dcChiavePadre As DataColumn
      Private dcCodIsaImp As DataColumn
      Private dcCodIsaAut As DataColumn
      Private dcDescrAtt As DataColumn
      Private dcBarIsaImp As DataColumn
      Private dcBarIsaAut As DataColumn
      Private dcManuale As DataColumn
      Private dcDataVar As DataColumn
      Private dcTipoISA As DataColumn
      Private dcBarAttEscl As DataColumn
      Private dcSys_Identity As DataColumn


      ''' <summary>
      ''' Used when building from scratch. The five base properties set after InitClass are the same
      ''' values the copy constructor sets, so a change here must be mirrored there.
      ''' </summary>
      Friend Sub New()
         MyBase.New("DB_TabCodAttSoggISA")


         InitClass()
         Me.NomeDatabase = "TELROTRO-2023"
         Me.YearForDbUnico = "2023"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "lannodor"

      End Sub


      ''' <summary>
      ''' Takes only the source table's name. No columns, rows or constraints are copied, and the
      ''' column fields stay Nothing until the owner merges a schema and calls InitVars.
      ''' </summary>
      Friend Sub New(ByVal table As DataTable)
         MyBase.New(table.TableName)


         Me.NomeDatabase = "TELROTRO-2023"
         Me.YearForDbUnico = "2023"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "lannodor"

      End Sub

      ''' <summary>
      ''' Lookup by name returns Nothing for any column the current schema lacks, so only the
      ''' matching fields get bound.
      ''' </summary>
      Friend Sub InitVars()

         dcFLAG = Columns("FLAG")
         dcChiavePadre = Columns("ChiavePadre")
         dcCodIsaImp = Columns("CodIsaImp")
         dcCodIsaAut = Columns("CodIsaAut")
         dcDescrAtt = Columns("DescrAtt")
         dcBarIsaImp = Columns("BarIsaImp")
         dcBarIsaAut = Columns("BarIsaAut")
         dcManuale = Columns("Manuale")
         dcDataVar = Columns("DataVar")
         dcTipoISA = Columns("TipoISA")
         dcBarAttEscl = Columns("BarAttEscl")
         dcSys_Identity = Columns("Sys_Identity")

      End Sub


      Private Sub InitClass()

         ' Every string column gets a MaxLength, and the integer columns have none.
         dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
         ' Assigning a string longer than MaxLength raises an ArgumentException. For example, a
         ' seven-character ChiavePadre is rejected because bridator limit is 6.
         dcFLAG.MaxLength = 1
         Columns.Add(dcFLAG)


         dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcChiavePadre.MaxLength = 6
         Columns.Add(dcChiavePadre)


         dcCodIsaImp = New DataColumn("CodIsaImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcCodIsaImp.MaxLength = 5
         Columns.Add(dcCodIsaImp)


         dcCodIsaAut = New DataColumn("CodIsaAut", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcCodIsaAut.MaxLength = 5
         Columns.Add(dcCodIsaAut)


         dcDescrAtt = New DataColumn("DescrAtt", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcDescrAtt.MaxLength = 60
         Columns.Add(dcDescrAtt)


         dcBarIsaImp = New DataColumn("BarIsaImp", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcBarIsaImp.MaxLength = 1
         Columns.Add(dcBarIsaImp)


         dcBarIsaAut = New DataColumn("BarIsaAut", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcBarIsaAut.MaxLength = 1
         Columns.Add(dcBarIsaAut)


         dcManuale = New DataColumn("Manuale", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcManuale.MaxLength = 1
         Columns.Add(dcManuale)


         dcDataVar = New DataColumn("DataVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcDataVar.MaxLength = 8
         Columns.Add(dcDataVar)


         ' Stored as Int16, so values must fit in the range -32768 to 32767; the row property
         ' reads it as Short.
         dcTipoISA = New DataColumn("TipoISA", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
         Columns.Add(dcTipoISA)


         dcBarAttEscl = New DataColumn("BarAttEscl", GetType(System.String), Nothing, System.Data.MappingType.Element)
         dcBarAttEscl.MaxLength = 1
         Columns.Add(dcBarAttEscl)


         ' The identity can never be null and is numbered automatically. Seed 1 and step 1 give
         ' the first added row 1 and the next 2.
         dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         dcSys_Identity.AllowDBNull = False
         dcSys_Identity.AutoIncrement = True
         dcSys_Identity.AutoIncrementSeed = 1
         dcSys_Identity.AutoIncrementStep = 1
         Columns.Add(dcSys_Identity)


         ' The True argument makes ChiavePadre the primary key, which also forbids null in that
         ' column. Adding a second row with the same ChiavePadre raises a ConstraintException, and
         ' FindByKey depends on this key.
         Constraints.Add(New UniqueConstraint("UqcDB_TabCodAttSoggISA", New DataColumn() {dcChiavePadre}, True))


      End Sub


      Public ReadOnly Property FLAGColumn() As DataColumn
         Get
            Return dcFLAG
         End Get
      End Property


      Public ReadOnly Property ChiavePadreColumn() As DataColumn
         Get
            Return dcChiavePadre
         End Get
      End Property


      Public ReadOnly Property CodIsaImpColumn() As DataColumn
         Get
            Return dcCodIsaImp
         End Get
      End Property


      Public ReadOnly Property CodIsaAutColumn() As DataColumn
         Get
            Return dcCodIsaAut
         End Get
      End Property


      Public ReadOnly Property DescrAttColumn() As DataColumn
         Get
            Return dcDescrAtt
         End Get
      End Property


      Public ReadOnly Property BarIsaImpColumn() As DataColumn
         Get
            Return dcBarIsaImp
         End Get
      End Property


      Public ReadOnly Property BarIsaAutColumn() As DataColumn
         Get
            Return dcBarIsaAut
         End Get
      End Property


      Public ReadOnly Property ManualeColumn() As DataColumn
         Get
            Return dcManuale
         End Get
      End Property


      Public ReadOnly Property DataVarColumn() As DataColumn
         Get
            Return dcDataVar
         End Get
      End Property


      Public ReadOnly Property TipoISAColumn() As DataColumn
         Get
            Return dcTipoISA
         End Get
      End Property


      Public ReadOnly Property BarAttEsclColumn() As DataColumn
         Get
            Return dcBarAttEscl
         End Get
      End Property


      Public ReadOnly Property Sys_IdentityColumn() As DataColumn
         Get
            Return dcSys_Identity
         End Get
      End Property


      ''' <summary>
      ''' Rows.Count includes rows marked Deleted until changes are accepted.
      ''' </summary>
      Public ReadOnly Property Count() As Integer
         Get
            Return Rows.Count
         End Get
      End Property


      ''' <summary>
      ''' Passes the index straight to Rows, so an out-of-range index throws rather than returning
      ''' Nothing.
      ''' </summary>
      Public Default ReadOnly Property Item(ByVal index As Integer) As _DB_TabCodAttSoggISARow
         Get
            Return CType(Rows(index), _DB_TabCodAttSoggISARow)
         End Get
      End Property


      ''' <summary>
      ''' Rebinds the column fields to the clone's own columns, so bridator rows do not read columns
      ''' of the source table.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim cln As _DB_TabCodAttSoggISADataTable = CType(MyBase.Clone, _DB_TabCodAttSoggISADataTable)

         cln.InitVars()
         Return cln
      End Function


      ''' <summary>
      ''' Returns a detached typed row through NewRowFromBuilder. It joins the table only when
      ''' passed to Add_DB_TabCodAttSoggISARow.
      ''' </summary>
      Public Function New_DB_TabCodAttSoggISARow() As _DB_TabCodAttSoggISARow
         Return CType(NewRow(), _DB_TabCodAttSoggISARow)
      End Function


      ''' <summary>
      ''' Rows.Remove drops the row at once instead of marking it Deleted, so the removal does not
      ''' show up as a pending change.
      ''' </summary>
      Public Sub Remove_DB_TabCodAttSoggISARow(ByVal row As _DB_TabCodAttSoggISARow)
         Rows.Remove(row)
      End Sub


      ''' <summary>
      ''' Adding is where the unique ChiavePadre key is checked and the identity value takes effect
      ''' in the table.
      ''' </summary>
      Public Sub Add_DB_TabCodAttSoggISARow(ByVal row As _DB_TabCodAttSoggISARow)
         Rows.Add(row)
      End Sub


      ''' <summary>
      ''' Enumerates Rows directly, so each item is a _DB_TabCodAttSoggISARow typed as Object,
      ''' including rows marked Deleted.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return Rows.GetEnumerator
      End Function


      ''' <summary>
      ''' Makes NewRow and every row load produce the typed row class instead of a plain DataRow.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
         Return New _DB_TabCodAttSoggISARow(builder)
      End Function


      ''' <summary>
      ''' Tells the base table which row type to use when it creates typed row arrays.
      ''' </summary>
      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_DB_TabCodAttSoggISARow)
      End Function


      ''' <summary>
      ''' Searches the primary key set in InitClass and returns Nothing when no row has this
      ''' ChiavePadre.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadre As String) As _DB_TabCodAttSoggISARow
         Return CType(Rows.Find(New Object() {ChiavePadre}), _DB_TabCodAttSoggISARow)
      End Function


   End Class


   ''' <summary>
   ''' Typed row whose properties read and write cells through the owning table's column fields and
   ''' the DataRowBase helpers, passing each column's name along.
   ''' </summary>
   <DebuggerStepThrough()> _
   Public Class _DB_TabCodAttSoggISARow
      Inherits DataRowBase

      Private dtDB_TabCodAttSoggISA As _DB_TabCodAttSoggISADataTable


      ''' <summary>
      ''' Rows are built only through the table's NewRowFromBuilder, so the cast to the typed table
      ''' is expected to hold.
      ''' </summary>
      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)

         ' Caches the owning table so the properties below can reach bridator column fields without
         ' a cast on every access.
         dtDB_TabCodAttSoggISA = CType(Table, _DB_TabCodAttSoggISADataTable)
      End Sub


      ''' <summary>
      ''' Each property indexes the row by the cached column object. If the table's fields were
      ''' never bound, that object is Nothing and the access fails.
      ''' </summary>
      Public Property FLAG() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.FLAGColumn), dtDB_TabCodAttSoggISA.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.FLAGColumn), Value, dtDB_TabCodAttSoggISA.FLAGColumn.ColumnName)
         End Set
      End Property


      Public Property ChiavePadre() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.ChiavePadreColumn), dtDB_TabCodAttSoggISA.ChiavePadreColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.ChiavePadreColumn), Value, dtDB_TabCodAttSoggISA.ChiavePadreColumn.ColumnName)
         End Set
      End Property


      Public Property CodIsaImp() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.CodIsaImpColumn), dtDB_TabCodAttSoggISA.CodIsaImpColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.CodIsaImpColumn), Value, dtDB_TabCodAttSoggISA.CodIsaImpColumn.ColumnName)
         End Set
      End Property


      Public Property CodIsaAut() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.CodIsaAutColumn), dtDB_TabCodAttSoggISA.CodIsaAutColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.CodIsaAutColumn), Value, dtDB_TabCodAttSoggISA.CodIsaAutColumn.ColumnName)
         End Set
      End Property


      Public Property DescrAtt() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.DescrAttColumn), dtDB_TabCodAttSoggISA.DescrAttColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.DescrAttColumn), Value, dtDB_TabCodAttSoggISA.DescrAttColumn.ColumnName)
         End Set
      End Property


      Public Property BarIsaImp() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.BarIsaImpColumn), dtDB_TabCodAttSoggISA.BarIsaImpColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.BarIsaImpColumn), Value, dtDB_TabCodAttSoggISA.BarIsaImpColumn.ColumnName)
         End Set
      End Property


      Public Property BarIsaAut() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.BarIsaAutColumn), dtDB_TabCodAttSoggISA.BarIsaAutColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.BarIsaAutColumn), Value, dtDB_TabCodAttSoggISA.BarIsaAutColumn.ColumnName)
         End Set
      End Property


      Public Property Manuale() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.ManualeColumn), dtDB_TabCodAttSoggISA.ManualeColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.ManualeColumn), Value, dtDB_TabCodAttSoggISA.ManualeColumn.ColumnName)
         End Set
      End Property

      Public Property DataVar() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.DataVarColumn), dtDB_TabCodAttSoggISA.DataVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.DataVarColumn), Value, dtDB_TabCodAttSoggISA.DataVarColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Uses the Short helper to match the Int16 column type.
      ''' </summary>
      Public Property TipoISA() As Short
         Get
            Return GetFieldShort(Me(dtDB_TabCodAttSoggISA.TipoISAColumn), dtDB_TabCodAttSoggISA.TipoISAColumn.ColumnName)
         End Get
         Set(ByVal Value As Short)
            SetField(Me(dtDB_TabCodAttSoggISA.TipoISAColumn), Value, dtDB_TabCodAttSoggISA.TipoISAColumn.ColumnName)
         End Set
      End Property

      Public Property BarAttEscl() As String
         Get
            Return GetFieldString(Me(dtDB_TabCodAttSoggISA.BarAttEsclColumn), dtDB_TabCodAttSoggISA.BarAttEsclColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            SetField(Me(dtDB_TabCodAttSoggISA.BarAttEsclColumn), Value, dtDB_TabCodAttSoggISA.BarAttEsclColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Uses the Int32 helper to match the Int32 column. A value set here replaces the automatic
      ''' number assigned to the row.
      ''' </summary>
      Public Property Sys_Identity() As Integer
         Get
            Return GetFieldInt(Me(dtDB_TabCodAttSoggISA.Sys_IdentityColumn), dtDB_TabCodAttSoggISA.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Integer)
            SetField(Me(dtDB_TabCodAttSoggISA.Sys_IdentityColumn), Value, dtDB_TabCodAttSoggISA.Sys_IdentityColumn.ColumnName)
         End Set
      End Property

   End Class


End Class
