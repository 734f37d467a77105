' A typed ADO.NET DataSet that holds one table, "760_457", with twelve columns, a typed row class
' and support for binary serialization and cloning. The default constructor builds the schema in
' code through InitClass. The deserialization constructor instead rebuilds it from an "XmlSchema"
' string, merges it in, and calls InitVars so the cached table and column fields point at the
' objects that now exist. Rows hold a reference to their owning table and reach every field
' through that table's cached column objects and the DataRowBase get/set helpers. Any path that
' replaces the table or its columns (deserialization, Clone) must end with InitVars, or the typed
' accessors keep pointing at stale columns.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class and its nested types instead of into
''' them.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_457
   Inherits DataSetBase


#Region " Costruttori "
   '------------------------------------------------------------
   '--- Costruttore standard
   '------------------------------------------------------------
   Public Sub New()
      MyBase.New()

      '--- Inizializzo le classi
      Me.InitClass()
   End Sub
   '------------------------------------------------------------
   '--- Costruttore per process serializzazione
   '------------------------------------------------------------
   Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
      ' The parameterless base constructor is used here, so this constructor reads the
      ' serialization info itself below.
      MyBase.New()
      ' SerializationInfo.GetValue throws if the "XmlSchema" entry is absent, and CStr of Nothing
      ' stays Nothing, which selects the Else branch.
      Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

      '--- Ho uno schema associato ?
      If Not strSchema Is Nothing Then
         ' A scratch DataSet parses the schema so its table, name and constraint setting can be
         ' copied onto this typed instance.
         Dim ds As DataSet = New DataSet()
         ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
         ' If the schema has no "760_457" table, no typed table is added and InitVars later leaves
         ' the table field as Nothing.
         If Not (ds.Tables("760_457") Is Nothing) Then
            ' The typed table is created from the schema table's name only; its columns arrive
            ' from the Merge below, so the typed table is registered first and Merge fills it
            ' instead of adding a plain DataTable.
            MyBase.Tables.Add(New _760_457DataTable(ds.Tables("760_457")))
         End If
         Me.DataSetName = ds.DataSetName
         Me.EnforceConstraints = ds.EnforceConstraints
         ' With MissingSchemaAction.Add, Merge copies into this DataSet every column and table of
         ' the scratch schema that it lacks.
         Me.Merge(ds, False, Data.MissingSchemaAction.Add)
         ' This must run after Merge, because only then do the typed table's columns exist to be
         ' bound.
         Me.InitVars()
      Else
         ' No schema was sent, so the schema is built in code exactly as in the default
         ' constructor.
         Me.InitClass()
      End If
      ' Data is loaded only after the schema is in place, so incoming rows land in the columns set
      ' up above.
      Me.GetSerializationData(info, context)
   End Sub

   '------------------------------------------------------------
   '--- Inizializzo le variabili connesse alle tabelle
   '------------------------------------------------------------
   Friend Sub InitVars()
      ' CType gives Nothing when the table is missing, and the If below then skips binding its
      ' columns.
      Me.dt760_457 = CType(MyBase.Tables("760_457"), _760_457DataTable)
      If Not Me.dt760_457 Is Nothing Then
         Me.dt760_457.InitVars()
      End If
   End Sub
   '------------------------------------------------------------
   '--- Inizializzo le classi
   '------------------------------------------------------------
   Private Sub InitClass()
      '--- Imposto il nome del dataset
      MyBase.DataSetName = "ds760_457"

      '--- Abilito i constraint
      MyBase.EnforceConstraints = True

      '--- Aggiungo le tabelle
      Me.dt760_457 = New _760_457DataTable
      ' The field and the Tables collection now refer to the same instance; both the property and
      ' GetTabellaByType return it.
      MyBase.Tables.Add(Me.dt760_457)

   End Sub
   '------------------------------------------------------------
   '--- Insieme dei metodi che ritornano vero o falso in funzione
   '--- che si voglia o meno serializzare una tabella
   '------------------------------------------------------------
   Protected Overrides Function ShouldSerializeTables() As Boolean
      ' Returning False tells DataSet's serialization support to skip the Tables and Relations
      ' collections, leaving the schema to be rebuilt from the XmlSchema entry in the
      ' deserialization constructor.
      Return False
   End Function
   Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
   End Function
#End Region

#Region " Metodi generali per tutti i DS "
   '------------------------------------------------------------
   '--- Ritorna la tabella in base al tipo
   '------------------------------------------------------------
   Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
      ' Searches the tables in collection order and returns the first whose runtime type is
      ' exactly objtype; subclasses do not match.
      Dim objTable As DataTable
      For Each objTable In MyBase.Tables
         ' "Is" compares Type objects for identity, so passing GetType(_760_457DataTable) returns
         ' the typed table, while GetType(DataTable) matches nothing here.
         If objTable.GetType Is objtype Then
            Return CType(objTable, DataTableBase)
         End If
      Next
      ' Reached when no table has that exact type, including the case of an empty Tables
      ' collection.
      Return Nothing
   End Function

#End Region

#Region " Insieme delle tabelle nel DS "
   ''' <summary>
   ''' Cached typed table, set by InitClass or InitVars; it is Nothing after deserializing a schema
   ''' that lacked "760_457".
   ''' </summary>
   Private dt760_457 As _760_457DataTable

   ''' <summary>
   ''' Returns the cached field, not a lookup in Tables, so its value depends on InitVars having run
   ''' after any rebuild.
   ''' </summary>
   Public ReadOnly Property _760_457() As _760_457DataTable
      Get
         Return Me.dt760_457
      End Get
   End Property

#End Region

#Region " Clone "
   Public Overrides Function Clone() As DataSet
      Dim objDs As ds760_457
      ' The base Clone gives an instance of this same type carrying the schema but no rows.
      objDs = CType(MyBase.Clone, ds760_457)
      ' This rebinds dt760_457 to the table held by the copy, so _760_457 on the clone returns bridator
      ' own table.
      objDs.InitVars()
      Return objDs
   End Function
#End Region

#Region " _760_457 "
   '''<summary>
   '''Represents the strongly named DataTable class.
   '''</summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _760_457DataTable
      Inherits DataTableBase
      Implements System.Collections.IEnumerable

#Region "      Schema"
      '--- Proprieta
      '--- Dichiarazione dei tipi dei campi
      Private dcFLAG As DataColumn
      ''' <summary>
      ''' Cached column objects, set by InitClass for a table built in code or by InitVars for one
      ''' built from a schema; each stays Nothing until one of them runs.
      ''' </summary>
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

      '--- Costruttori
      Friend Sub New()
         ' The name "760_457" must match the name the DataSet uses in Tables("760_457") lookups.
         MyBase.New("760_457")

         '--- Inizializzo le classi
         Me.InitClass()

         '--- Imposto i nomi 
         Me.NomeDatabase = "BNSTUDIO-2023"
         Me.YearForDbUnico = "2023"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "lannodor"
      End Sub
      ''' <summary>
      ''' Takes only the source table's name; no columns are created here and InitClass is not
      ''' called, so the caller must supply columns and then call InitVars.
      ''' </summary>
      Friend Sub New(ByVal table As DataTable)
         MyBase.New(table.TableName)

         '--- Imposto i nomi 
         Me.NomeDatabase = "BNSTUDIO-2023"
         ' Both constructors assign the same five DataTableBase values, so a table rebuilt from a
         ' schema carries the same settings as one built in code.
         Me.YearForDbUnico = "2023"
         Me.Schema = ""
         Me.OrdineAggiornamento = 0
         Me.ProgramNs = "lannodor"
      End Sub

      '--- Inizializzo le variabili connesse alle tabelle
      Friend Sub InitVars()
         ' Columns(name) returns Nothing when no such column exists, so any column missing from a
         ' deserialized schema leaves its field and its Column property as Nothing.
         Me.dcFLAG = MyBase.Columns("FLAG")
         Me.dcDatVar = MyBase.Columns("DatVar")
         Me.dcOraVar = MyBase.Columns("OraVar")
         Me.dcFlagEdit = MyBase.Columns("FlagEdit")
         Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
         Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
         Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
         Me.dcCodFis = MyBase.Columns("CodFis")
         Me.dcImporto = MyBase.Columns("Importo")
         Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
         Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
         Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
      End Sub

      '--- Inizializzo lo schema 
      Private Sub InitClass()
         '--- Creo la colonna
         Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
         ' Assigning a longer string to a column with MaxLength set throws an ArgumentException;
         ' for example, FLAG accepts "S" but rejects "SI".
         Me.dcFLAG.MaxLength = 1
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcFLAG)
         '--- Creo la colonna
         Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         ' DatVar takes at most 6 characters and OraVar at most 4; for example, a 7-character
         ' DatVar value is rejected when it is assigned.
         Me.dcDatVar.MaxLength = 6
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcDatVar)
         '--- Creo la colonna
         Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcOraVar.MaxLength = 4
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcOraVar)
         '--- Creo la colonna
         Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcFlagEdit.MaxLength = 1
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcFlagEdit)
         '--- Creo la colonna
         Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadreDic.MaxLength = 4
         ' The "PK" entry is metadata only; the unique key set at the end of InitClass also covers
         ' Sys_NumArc and Sys_Identity, which carry no such entry.
         Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcChiavePadreDic)
         '--- Creo la colonna
         Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiavePadreCustom.MaxLength = 3
         Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcChiavePadreCustom)
         '--- Creo la colonna
         Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcChiaveCustom.MaxLength = 3
         Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcChiaveCustom)
         '--- Creo la colonna
         Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcCodFis.MaxLength = 11
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcCodFis)
         '--- Creo la colonna
         Me.dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcImporto)
         '--- Creo la colonna
         Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
         Me.dcSys_NumArc.MaxLength = 3
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcSys_NumArc)
         '--- Creo la colonna
         Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         ' The counter starts at 1 and rises by 1, so the first three rows created with NewRow get
         ' Sys_Identity 1, 2 and 3 unless the value is overwritten.
         Me.dcSys_Identity.AllowDBNull = False
         Me.dcSys_Identity.AutoIncrement = True
         Me.dcSys_Identity.AutoIncrementSeed = 1
         Me.dcSys_Identity.AutoIncrementStep = 1
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcSys_Identity)
         '--- Creo la colonna
         Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
         ' Sys_NumDic has no default and rejects DBNull, so it must be set on a new row before
         ' Add_760_457Row, or the add fails.
         Me.dcSys_NumDic.AllowDBNull = False
         '--- Aggiungo la colonna
         MyBase.Columns.Add(Me.dcSys_NumDic)

         '--- Imposto la chiave primaria
         '--- Aggiungo i constraint
         Me.Constraints.Add(New UniqueConstraint("Uqc760_457", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))

      End Sub
#End Region

#Region "      Proprieta"
      ''' <summary>
      ''' These Column properties return the cached fields, so after Clone or deserialization they
      ''' depend on InitVars having rebound them.
      ''' </summary>
      Public ReadOnly Property FLAGColumn() As DataColumn
         Get
            Return Me.dcFLAG
         End Get
      End Property
      Public ReadOnly Property DatVarColumn() As DataColumn
         Get
            Return Me.dcDatVar
         End Get
      End Property
      Public ReadOnly Property OraVarColumn() As DataColumn
         Get
            Return Me.dcOraVar
         End Get
      End Property
      Public ReadOnly Property FlagEditColumn() As DataColumn
         Get
            Return Me.dcFlagEdit
         End Get
      End Property
      Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
         Get
            Return Me.dcChiavePadreDic
         End Get
      End Property
      Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
         Get
            Return Me.dcChiavePadreCustom
         End Get
      End Property
      Public ReadOnly Property ChiaveCustomColumn() As DataColumn
         Get
            Return Me.dcChiaveCustom
         End Get
      End Property
      Public ReadOnly Property CodFisColumn() As DataColumn
         Get
            Return Me.dcCodFis
         End Get
      End Property
      Public ReadOnly Property ImportoColumn() As DataColumn
         Get
            Return Me.dcImporto
         End Get
      End Property
      Public ReadOnly Property Sys_NumArcColumn() As DataColumn
         Get
            Return Me.dcSys_NumArc
         End Get
      End Property
      Public ReadOnly Property Sys_IdentityColumn() As DataColumn
         Get
            Return Me.dcSys_Identity
         End Get
      End Property
      Public ReadOnly Property Sys_NumDicColumn() As DataColumn
         Get
            Return Me.dcSys_NumDic
         End Get
      End Property
      Public ReadOnly Property Count() As Integer
         Get
            Return MyBase.Rows.Count
         End Get
      End Property
      ''' <summary>
      ''' Rows(index) throws for an index outside 0 to Count-1; the cast holds because
      ''' NewRowFromBuilder makes every row a _760_457Row.
      ''' </summary>
      Public ReadOnly Property Item(ByVal index As Integer) As _760_457Row
         Get
            Return CType(Me.Rows(index), _760_457Row)
         End Get
      End Property
#End Region

#Region "      Clone"
      ''' <summary>
      ''' The base Clone copies the columns and constraints but no rows.
      ''' </summary>
      Public Overrides Function Clone() As DataTable
         Dim cln As _760_457DataTable
         cln = CType(MyBase.Clone, _760_457DataTable)
         ' Without this call the copy's cached column fields would stay unbound, and its rows
         ' would fail when the typed accessors read them.
         cln.InitVars()
         Return cln
      End Function
#End Region

#Region "      Metodi public"
      Public Function New_760_457Row() As _760_457Row
         ' The row comes back detached, with bridator Sys_Identity already drawn. It enters the table
         ' only through Add_760_457Row.
         Return CType(Me.NewRow, _760_457Row)
      End Function
      Public Sub Remove_760_457Row(ByVal row As _760_457Row)
         ' Rows.Remove drops the row outright instead of marking it Deleted, so GetChanges will
         ' not report bridator removal.
         MyBase.Rows.Remove(row)
      End Sub
      ''' <summary>
      ''' Add fails if the row already belongs to a table, if a non-null column such as Sys_NumDic
      ''' is empty, or if the five-column unique key is already taken.
      ''' </summary>
      Public Sub Add_760_457Row(ByVal row As _760_457Row) 
         MyBase.Rows.Add(row)
      End Sub
      ''' <summary>
      ''' The enumerator yields the rows as DataRow; each can be cast to _760_457Row because of the
      ''' row factory below.
      ''' </summary>
      Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
         Return MyBase.Rows.GetEnumerator
      End Function
      ''' <summary>
      ''' DataTable calls this factory for every new row, which is what lets Item, FindByKey and
      ''' New_760_457Row cast rows to the typed class.
      ''' </summary>
      Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As DataRow
         Return New _760_457Row(builder)
      End Function
      Protected Overrides Function GetRowType() As System.Type
         Return GetType(_760_457Row)
      End Function

#End Region

#Region "      FindByKey"

      ''' <summary>
      ''' Rows.Find relies on the primary key set by the unique constraint in InitClass, with
      ''' columns in the order ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc,
      ''' Sys_Identity; the arguments must follow that order. For example, FindByKey("A001", "B01",
      ''' "C01", "001", 5) returns the matching row or Nothing if there is none.
      ''' </summary>
      Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_457Row
         Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_457Row)
      End Function
#End Region

   End Class

#End Region

#Region " _760_457Row "

   ''' <summary>
   ''' Typed row whose properties read and write each column of the owning _760_457DataTable through
   ''' the DataRowBase helpers, passing the column name along with the value.
   ''' </summary>
   <System.Diagnostics.DebuggerStepThrough()> _
   Public Class _760_457Row
      Inherits DataRowBase

#Region "      Prorieta"
      '--- variabili locali
      Private dt760_457 As _760_457DataTable

      '--- Costruttore
      Friend Sub New(ByVal rb As DataRowBuilder)
         MyBase.New(rb)
         ' The owning table is cached once here, so every property reads bridator column objects from
         ' that table.
         Me.dt760_457 = CType(Me.Table, _760_457DataTable)
      End Sub

      '--- Proprieta sui campi
      Public Property FLAG() As String
         Get
            ' Every String getter passes the raw field value and the column name to
            ' GetFieldString, so any conversion of DBNull is decided there for all text columns
            ' alike.
            Return MyBase.GetFieldString(Me(Me.dt760_457.FLAGColumn), Me.dt760_457.FLAGColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            ' Setters pass the value and the column name to SetField; the MaxLength limits from
            ' InitClass still apply to the stored value.
            MyBase.SetField(Me(Me.dt760_457.FLAGColumn), Value, Me.dt760_457.FLAGColumn.ColumnName)
         End Set
      End Property
      Public Property DatVar() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.DatVarColumn), Me.dt760_457.DatVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.DatVarColumn), Value, Me.dt760_457.DatVarColumn.ColumnName)
         End Set
      End Property
      Public Property OraVar() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.OraVarColumn), Me.dt760_457.OraVarColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.OraVarColumn), Value, Me.dt760_457.OraVarColumn.ColumnName)
         End Set
      End Property
      Public Property FlagEdit() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.FlagEditColumn), Me.dt760_457.FlagEditColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.FlagEditColumn), Value, Me.dt760_457.FlagEditColumn.ColumnName)
         End Set
      End Property
      Public Property ChiavePadreDic() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.ChiavePadreDicColumn), Me.dt760_457.ChiavePadreDicColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.ChiavePadreDicColumn), Value, Me.dt760_457.ChiavePadreDicColumn.ColumnName)
         End Set
      End Property
      Public Property ChiavePadreCustom() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.ChiavePadreCustomColumn), Me.dt760_457.ChiavePadreCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.ChiavePadreCustomColumn), Value, Me.dt760_457.ChiavePadreCustomColumn.ColumnName)
         End Set
      End Property
      Public Property ChiaveCustom() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.ChiaveCustomColumn), Me.dt760_457.ChiaveCustomColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.ChiaveCustomColumn), Value, Me.dt760_457.ChiaveCustomColumn.ColumnName)
         End Set
      End Property
      Public Property CodFis() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.CodFisColumn), Me.dt760_457.CodFisColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.CodFisColumn), Value, Me.dt760_457.CodFisColumn.ColumnName)
         End Set
      End Property
      Public Property Importo() As Int64
         Get
            ' The parameterless Importo always passes False as the last argument of GetFieldlong.
            Return MyBase.GetFieldlong(Me(Me.dt760_457.ImportoColumn), Me.dt760_457.ImportoColumn.ColumnName, False)
         End Get
         Set(ByVal Value As Int64)
            MyBase.SetField(Me(Me.dt760_457.ImportoColumn), Value, Me.dt760_457.ImportoColumn.ColumnName)
         End Set
      End Property
      ''' <summary>
      ''' This overload lets the caller choose the flag passed to GetFieldlong for Importo; it has
      ''' no setter, so writes go through the parameterless property.
      ''' </summary>
      Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Int64
         Get
            Return MyBase.GetFieldlong(Me(Me.dt760_457.ImportoColumn), Me.dt760_457.ImportoColumn.ColumnName, bolNegative)
         End Get
      End Property
      Public Property Sys_NumArc() As String
         Get
            Return MyBase.GetFieldString(Me(Me.dt760_457.Sys_NumArcColumn), Me.dt760_457.Sys_NumArcColumn.ColumnName)
         End Get
         Set(ByVal Value As String)
            MyBase.SetField(Me(Me.dt760_457.Sys_NumArcColumn), Value, Me.dt760_457.Sys_NumArcColumn.ColumnName)
         End Set
      End Property
      Public Property Sys_Identity() As Int32
         Get
            ' Sys_Identity is part of the unique key, so setting it by hand to a value another row
            ' already holds makes the write or the later Add fail.
            Return MyBase.GetFieldInt(Me(Me.dt760_457.Sys_IdentityColumn), Me.dt760_457.Sys_IdentityColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            MyBase.SetField(Me(Me.dt760_457.Sys_IdentityColumn), Value, Me.dt760_457.Sys_IdentityColumn.ColumnName)
         End Set
      End Property
      Public Property Sys_NumDic() As Int32
         Get
            ' Sys_NumDic is read through GetFieldInt, the same helper used for Sys_Identity.
            Return MyBase.GetFieldInt(Me(Me.dt760_457.Sys_NumDicColumn), Me.dt760_457.Sys_NumDicColumn.ColumnName)
         End Get
         Set(ByVal Value As Int32)
            MyBase.SetField(Me(Me.dt760_457.Sys_NumDicColumn), Value, Me.dt760_457.Sys_NumDicColumn.ColumnName)
         End Set
      End Property

#End Region


   End Class

#End Region

End Class
