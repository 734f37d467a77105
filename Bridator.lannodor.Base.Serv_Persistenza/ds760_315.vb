Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.Framework.Base.Serv_DefBase.DataTableBase
Imports Bridator.Framework.Base.Serv_DefBase.DataRowBase
Imports System.Data
Imports Microsoft.VisualBasic

''' <summary>
''' Typed data set with a single table, 760_315. DebuggerStepThrough makes the debugger step over
''' bridator code.
''' </summary>
<DebuggerStepThrough(), _
Serializable()> Public Class ds760_315
  Inherits DataSetBase

#Region " Costruttori e distruttori "

  ''' <summary>
  ''' Builds the default schema through InitClass.
  ''' </summary>
  Public Sub New()

    MyBase.New()
    InitClass()

  End Sub

  ''' <summary>
  ''' Deserialization constructor. It rebuilds the schema either from the stored XmlSchema entry or
  ''' from InitClass, then reads the data.
  ''' </summary>
  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)

    MyBase.New()

    Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
    Dim ds As DataSet

    If XmlSchema IsNot Nothing Then

      ds = New DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(XmlSchema)))

      ' If the schema has no table of this name, no typed table is added, InitVars leaves the
      ' field Nothing and the _760_315 property returns Nothing.
      If ds.Tables("760_315") IsNot Nothing Then
        ' The typed table takes only the name from the schema table. Bridator columns arrive through
        ' the Merge below.
        Tables.Add(New _760_315DataTable(ds.Tables("760_315")))
      End If
      
      ' Name and constraint enforcement are taken from the serialized schema, so the restored set
      ' behaves like the one that was saved.
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints

      ' Runs after the typed table has been added, so the schema's columns and constraints go into
      ' that typed table (the names match) rather than into a new plain DataTable.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)

      ' Must follow Merge: until then the typed table has no columns, and every column field would
      ' be bound to Nothing.
      InitVars()

    Else

      ' With no schema in the stream, the set gets the same columns and key as a set built with
      ' New().
      InitClass()

    End If

    ' Loads the serialized rows into the schema set up above. It has to stay last, because rows
    ' can only be loaded once the columns and constraints exist.
    GetSerializationData(info, context)

  End Sub

#End Region

#Region " Inizializzazione "

  ''' <summary>
  ''' Rebinds the table field and bridator column fields after the tables have been replaced, as happens
  ''' on deserialization and Clone. Without it, the fields would still point at the old objects.
  ''' </summary>
  Friend Sub InitVars()
		
    ' CType of Nothing gives Nothing when no table has this name, which is why the call below is
    ' guarded.
    dt760_315 = CType(Me.Tables("760_315"), _760_315DataTable)
    
    If dt760_315 IsNot Nothing Then
      dt760_315.InitVars()
    End If
		
  End Sub

  Private Sub InitClass()

    DataSetName = "ds760_315"
    EnforceConstraints = True

    dt760_315 = New _760_315DataTable()
    Tables.Add(dt760_315)

  End Sub

#End Region

#Region " Forms Serialization Methods"

  ''' <summary>
  ''' The tables are built in InitClass, so nothing is written for them when the set is serialized
  ''' as designer code.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
      Return False
  End Function

  ''' <summary>
  ''' There are no relations to write, for the same reason.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
      Return False
  End Function

#End Region

#Region " Public Methods "

  ''' <summary>
  ''' Matches only on the exact runtime type, so a table of a derived type is not returned. Returns
  ''' the first match, or Nothing when none matches.
  ''' </summary>
  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase

    Dim dt As DataTable

    For Each dt In Tables

      If dt.GetType().Equals(objtype) Then

        Return dt

      End If

    Next dt

    Return Nothing

  End Function

#End Region

#Region " Tables "

  ''' <summary>
  ''' Set by InitClass and InitVars; it is Nothing after deserializing a schema that lacks the
  ''' table.
  ''' </summary>
  Private dt760_315 As _760_315DataTable
  
  Public ReadOnly Property _760_315() As _760_315DataTable
    Get
      Return dt760_315
    End Get
  End Property

#End Region

#Region " Overrides "

  ''' <summary>
  ''' MyBase.Clone returns a set whose tables are new instances, so InitVars rebinds the typed field
  ''' to the table the clone actually holds.
  ''' </summary>
  Public Overrides Function Clone() As DataSet

    Dim cln As ds760_315 = CType(MyBase.Clone, ds760_315)

    cln.InitVars()

    Return cln

  End Function

#End Region

#Region " DataTables "
''' <summary>
''' Typed table for 760_315 with one field per column and lookup by bridator five-column key.
''' </summary>
<DebuggerStepThrough()>
Public Class _760_315DataTable 
  Inherits DataTableBase
  Implements IEnumerable
  
#Region " Costruttori "

  Friend Sub New()
  
    ' The name "760_315" is what the data set uses to find this table in InitVars and on
    ' deserialization; renaming it breaks those lookups.
    MyBase.New("760_315")
    InitClass()
			
	  ' Both constructors set the same persistence properties; a change here must be repeated in
	  ' the other constructor.
	  NomeDatabase = "BNSTUDIO-2023"
		YearForDbUnico = "2023"
    Schema = ""
    OrdineAggiornamento = 0
    ProgramNs = "lannodor"

  End Sub

  ''' <summary>
  ''' Takes only the table name. The passed table's columns are not copied, so callers must fill the
  ''' columns and then call InitVars.
  ''' </summary>
  Friend Sub New(ByVal table As DataTable)

    MyBase.New(table.TableName)
    
    NomeDatabase = "BNSTUDIO-2023"
    YearForDbUnico = "2023"
    Schema = ""
    OrdineAggiornamento = 0
    ProgramNs = "lannodor"

  End Sub

#End Region

#Region " Inizializzazione "

  ''' <summary>
  ''' Columns are looked up by name. A column missing from a loaded schema leaves bridator field Nothing,
  ''' and the row property that uses it then fails.
  ''' </summary>
  Friend Sub InitVars()
    
        dcFLAG = Columns("FLAG")
        dcDatVar = Columns("DatVar")
        dcOraVar = Columns("OraVar")
        dcFlagEdit = Columns("FlagEdit")
        dcChiavePadreDic = Columns("ChiavePadreDic")
        dcChiavePadreCustom = Columns("ChiavePadreCustom")
        dcChiaveCustom = Columns("ChiaveCustom")
        dcRipContab = Columns("RipContab")
        dcTotaleErog = Columns("TotaleErog")
        dcErogLibLettA = Columns("ErogLibLettA")
        dcErogLibLettB = Columns("ErogLibLettB")
        dcErogLibLettD = Columns("ErogLibLettD")
        dcErogLibLettG = Columns("ErogLibLettG")
        dcErogLibLettH = Columns("ErogLibLettH")
        dcErogLibLettO = Columns("ErogLibLettO")
        dcErogLibLettDed = Columns("ErogLibLettDed")
        dcForzaQuadro = Columns("ForzaQuadro")
        dcErogLibLettO_ter = Columns("ErogLibLettO_ter")
        dcErogLib17bis = Columns("ErogLib17bis")
        dcSys_NumArc = Columns("Sys_NumArc")
        dcSys_Identity = Columns("Sys_Identity")
        dcSys_NumDic = Columns("Sys_NumDic")
    
  End Sub

  ''' <summary>
  ''' Builds the schema of a new table. Each string column gets a MaxLength, and a longer value is
  ''' rejected by the column.
  ''' </summary>
  Private Sub InitClass()

    dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcFLAG.MaxLength = 1
    Columns.Add(dcFLAG)
    dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    ' At most six characters.
    dcDatVar.MaxLength = 6
    Columns.Add(dcDatVar)
    dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
    ' At most four characters.
    dcOraVar.MaxLength = 4
    Columns.Add(dcOraVar)
    dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcFlagEdit.MaxLength = 1
    Columns.Add(dcFlagEdit)
    dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiavePadreDic.MaxLength = 4
'''INIZIO-GENERAZIONE-CODICE-AUTOMATICO
    dcChiavePadreDic.ExtendedProperties.Add("PK", True)
'''FINE-GENERAZIONE-CODICE-AUTOMATICO
    Columns.Add(dcChiavePadreDic)
    dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiavePadreCustom.MaxLength = 3
'''INIZIO-GENERAZIONE-CODICE-AUTOMATICO
    dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
'''FINE-GENERAZIONE-CODICE-AUTOMATICO
    Columns.Add(dcChiavePadreCustom)
    dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcChiaveCustom.MaxLength = 3
'''INIZIO-GENERAZIONE-CODICE-AUTOMATICO
    dcChiaveCustom.ExtendedProperties.Add("PK", True)
'''FINE-GENERAZIONE-CODICE-AUTOMATICO
    Columns.Add(dcChiaveCustom)
    dcRipContab = New DataColumn("RipContab", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcRipContab.MaxLength = 1
    Columns.Add(dcRipContab)
    ' Decimal columns have no length limit and accept null.
    dcTotaleErog = New DataColumn("TotaleErog", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcTotaleErog)
    dcErogLibLettA = New DataColumn("ErogLibLettA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettA)
    dcErogLibLettB = New DataColumn("ErogLibLettB", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettB)
    dcErogLibLettD = New DataColumn("ErogLibLettD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettD)
    dcErogLibLettG = New DataColumn("ErogLibLettG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettG)
    dcErogLibLettH = New DataColumn("ErogLibLettH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettH)
    dcErogLibLettO = New DataColumn("ErogLibLettO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettO)
    dcErogLibLettDed = New DataColumn("ErogLibLettDed", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettDed)
    dcForzaQuadro = New DataColumn("ForzaQuadro", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcForzaQuadro.MaxLength = 1
    Columns.Add(dcForzaQuadro)
    dcErogLibLettO_ter = New DataColumn("ErogLibLettO_ter", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLibLettO_ter)
    dcErogLib17bis = New DataColumn("ErogLib17bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
    Columns.Add(dcErogLib17bis)
    dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
    dcSys_NumArc.MaxLength = 3
    Columns.Add(dcSys_NumArc)
    ' New rows get identities 1, 2, 3 and so on in order of creation, one step at a time.
    dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    dcSys_Identity.AllowDBNull = False
    dcSys_Identity.AutoIncrement = True
    dcSys_Identity.AutoIncrementSeed = 1
    dcSys_Identity.AutoIncrementStep = 1
    Columns.Add(dcSys_Identity)
    dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
    ' Non-nullable and without a default, so Sys_NumDic must be set on every new row before it is
    ' added.
    dcSys_NumDic.AllowDBNull = False
    Columns.Add(dcSys_NumDic)
    
    ' Because isPrimaryKey is True, this constraint becomes the table's primary key. Bridator five
    ' columns then reject null values, and Rows.Find in FindByKey depends on it.
    Constraints.Add(New UniqueConstraint("Uqc760_315", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    
  End Sub

#End Region

#Region " Columns "

  Private dcFLAG As DataColumn
  Private dcDatVar As DataColumn
  Private dcOraVar As DataColumn
  Private dcFlagEdit As DataColumn
  Private dcChiavePadreDic As DataColumn
  Private dcChiavePadreCustom As DataColumn
  Private dcChiaveCustom As DataColumn
  Private dcRipContab As DataColumn
  Private dcTotaleErog As DataColumn
  Private dcErogLibLettA As DataColumn
  Private dcErogLibLettB As DataColumn
  Private dcErogLibLettD As DataColumn
  Private dcErogLibLettG As DataColumn
  Private dcErogLibLettH As DataColumn
  Private dcErogLibLettO As DataColumn
  Private dcErogLibLettDed As DataColumn
  Private dcForzaQuadro As DataColumn
  Private dcErogLibLettO_ter As DataColumn
  Private dcErogLib17bis As DataColumn
  Private dcSys_NumArc As DataColumn
  Private dcSys_Identity As DataColumn
  Private dcSys_NumDic As DataColumn

#End Region

#Region " Columns Access "

	''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property FLAGColumn() As DataColumn
    Get
      Return dcFLAG
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property DatVarColumn() As DataColumn
    Get
      Return dcDatVar
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property OraVarColumn() As DataColumn
    Get
      Return dcOraVar
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property FlagEditColumn() As DataColumn
    Get
      Return dcFlagEdit
    End Get
  End Property
	''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
    Get
      Return dcChiavePadreDic
    End Get
  End Property
	''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
    Get
      Return dcChiavePadreCustom
    End Get
  End Property
	''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ChiaveCustomColumn() As DataColumn
    Get
      Return dcChiaveCustom
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property RipContabColumn() As DataColumn
    Get
      Return dcRipContab
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property TotaleErogColumn() As DataColumn
    Get
      Return dcTotaleErog
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettAColumn() As DataColumn
    Get
      Return dcErogLibLettA
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettBColumn() As DataColumn
    Get
      Return dcErogLibLettB
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettDColumn() As DataColumn
    Get
      Return dcErogLibLettD
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettGColumn() As DataColumn
    Get
      Return dcErogLibLettG
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettHColumn() As DataColumn
    Get
      Return dcErogLibLettH
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettOColumn() As DataColumn
    Get
      Return dcErogLibLettO
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettDedColumn() As DataColumn
    Get
      Return dcErogLibLettDed
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ForzaQuadroColumn() As DataColumn
    Get
      Return dcForzaQuadro
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLibLettO_terColumn() As DataColumn
    Get
      Return dcErogLibLettO_ter
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property ErogLib17bisColumn() As DataColumn
    Get
      Return dcErogLib17bis
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property Sys_NumArcColumn() As DataColumn
    Get
      Return dcSys_NumArc
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property Sys_IdentityColumn() As DataColumn
    Get
      Return dcSys_Identity
    End Get
  End Property
  ''' <summary>
	''' Restituisce le colonne della tabella _760_315
 	''' </summary>
  Public ReadOnly Property Sys_NumDicColumn() As DataColumn
    Get
      Return dcSys_NumDic
    End Get
  End Property

#End Region

#Region " Properties "

  Public ReadOnly Property Count() As Integer
    Get
      Return Rows.Count
    End Get
  End Property

  ''' <summary>
  ''' The index is the zero-based position in Rows, not a key value.
  ''' </summary>
  Public Default ReadOnly Property Item(ByVal index As Integer) As _760_315Row
    Get
      Return CType(Rows(index), _760_315Row)
    End Get
  End Property

#End Region

#Region " Overrides "

  ''' <summary>
  ''' Rebinds the column fields of the cloned table. Otherwise they would still refer to the columns
  ''' of the source table.
  ''' </summary>
  Public Overrides Function Clone() As DataTable

    Dim cln As _760_315DataTable = CType(MyBase.Clone, _760_315DataTable)

    cln.InitVars()

    Return cln

  End Function

#End Region

#Region " Add, Remove, New "

  ''' <summary>
  ''' The returned row is typed through NewRowFromBuilder and stays detached until it is passed to
  ''' Add_760_315Row.
  ''' </summary>
  Public Function New_760_315Row() As _760_315Row
    Return CType(NewRow(), _760_315Row)
  End Function

  ''' <summary>
  ''' Rows.Remove takes the row out of the table instead of marking it deleted, so no deletion is
  ''' left recorded on it for a later save.
  ''' </summary>
  Public Sub Remove_760_315Row(ByVal row As _760_315Row)
    Rows.Remove(row)
  End Sub

  ''' <summary>
  ''' Adding checks the unique key and the non-null columns. A duplicate key, or a row whose
  ''' Sys_NumDic was never set, causes the add to throw.
  ''' </summary>
  Public Sub Add_760_315Row(ByVal row As _760_315Row)
    Rows.Add(row)
  End Sub

  ''' <summary>
  ''' Enumerates the rows as _760_315Row objects; adding or removing rows during a For Each over
  ''' this table makes the enumeration throw.
  ''' </summary>
  Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
    Return Rows.GetEnumerator()
  End Function

#End Region

#Region " NewRowFromBuilder, Get Type "

  ''' <summary>
  ''' This override makes every row created or loaded here a _760_315Row. The casts in Item,
  ''' New_760_315Row and FindByKey rely on it.
  ''' </summary>
  Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
    Return New _760_315Row(builder)
  End Function

  Protected Overrides Function GetRowType() As System.Type
    Return GetType(_760_315Row)
  End Function

#End Region

#Region " Primary Key "

  ''' <summary>
  ''' Arguments must follow the key column order of Uqc760_315. The result is Nothing when no row
  ''' matches, and the caller needs the row's Sys_Identity as well as the three keys and Sys_NumArc.
  ''' </summary>
  Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_315Row
  
    Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_315Row)

  End Function

#End Region

End Class

#End Region

#Region " DataRows "
<DebuggerStepThrough()>
Public Class _760_315Row 
  Inherits DataRowBase

#Region " Costruttori "

  ''' <summary>
  ''' Caches the owning table so the properties can reach bridator column fields. The cache holds for as
  ''' long as the row belongs to this table.
  ''' </summary>
  Friend Sub New(ByVal rb As DataRowBuilder)

    MyBase.New(rb)

    dt760_315 = CType(Table, _760_315DataTable)

  End Sub

#End Region

#Region " Variabili "

  Private dt760_315 As _760_315DataTable

#End Region

#Region " Properties "

	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna FLAG
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 1</para>
	''' </summary>
  Public Property FLAG() As String
    Get
      ' Every accessor goes through the table's column fields, so it needs InitClass or InitVars
      ' to have bound them first.
      Return GetFieldString(Me(dt760_315.FLAGColumn), dt760_315.FLAGColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.FLAGColumn), Value, dt760_315.FLAGColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna DatVar
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 6</para>
	''' </summary>
  Public Property DatVar() As String
    Get
      Return GetFieldString(Me(dt760_315.DatVarColumn), dt760_315.DatVarColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.DatVarColumn), Value, dt760_315.DatVarColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna OraVar
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 4</para>
	''' </summary>
  Public Property OraVar() As String
    Get
      Return GetFieldString(Me(dt760_315.OraVarColumn), dt760_315.OraVarColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.OraVarColumn), Value, dt760_315.OraVarColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna FlagEdit
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 1</para>
	''' </summary>
  Public Property FlagEdit() As String
    Get
      Return GetFieldString(Me(dt760_315.FlagEditColumn), dt760_315.FlagEditColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.FlagEditColumn), Value, dt760_315.FlagEditColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ChiavePadreDic
  ''' <para>Chiave primaria: SI</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 4</para>
	''' </summary>
  Public Property ChiavePadreDic() As String
    Get
      Return GetFieldString(Me(dt760_315.ChiavePadreDicColumn), dt760_315.ChiavePadreDicColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.ChiavePadreDicColumn), Value, dt760_315.ChiavePadreDicColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ChiavePadreCustom
  ''' <para>Chiave primaria: SI</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 3</para>
	''' </summary>
  Public Property ChiavePadreCustom() As String
    Get
      Return GetFieldString(Me(dt760_315.ChiavePadreCustomColumn), dt760_315.ChiavePadreCustomColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.ChiavePadreCustomColumn), Value, dt760_315.ChiavePadreCustomColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ChiaveCustom
  ''' <para>Chiave primaria: SI</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 3</para>
	''' </summary>
  Public Property ChiaveCustom() As String
    Get
      Return GetFieldString(Me(dt760_315.ChiaveCustomColumn), dt760_315.ChiaveCustomColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.ChiaveCustomColumn), Value, dt760_315.ChiaveCustomColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna RipContab
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 1</para>
	''' </summary>
  Public Property RipContab() As String
    Get
      Return GetFieldString(Me(dt760_315.RipContabColumn), dt760_315.RipContabColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.RipContabColumn), Value, dt760_315.RipContabColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna TotaleErog
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property TotaleErog() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.TotaleErogColumn), dt760_315.TotaleErogColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.TotaleErogColumn), Value, dt760_315.TotaleErogColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna TotaleErog con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property TotaleErog(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.TotaleErogColumn), dt760_315.TotaleErogColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettA
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettA() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettAColumn), dt760_315.ErogLibLettAColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettAColumn), Value, dt760_315.ErogLibLettAColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettA con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettA(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettAColumn), dt760_315.ErogLibLettAColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettB
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettB() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettBColumn), dt760_315.ErogLibLettBColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettBColumn), Value, dt760_315.ErogLibLettBColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettB con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettB(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettBColumn), dt760_315.ErogLibLettBColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettD
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettD() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettDColumn), dt760_315.ErogLibLettDColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettDColumn), Value, dt760_315.ErogLibLettDColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettD con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettD(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettDColumn), dt760_315.ErogLibLettDColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettG
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettG() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettGColumn), dt760_315.ErogLibLettGColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettGColumn), Value, dt760_315.ErogLibLettGColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettG con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettG(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettGColumn), dt760_315.ErogLibLettGColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettH
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettH() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettHColumn), dt760_315.ErogLibLettHColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettHColumn), Value, dt760_315.ErogLibLettHColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettH con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettH(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettHColumn), dt760_315.ErogLibLettHColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettO
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettO() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettOColumn), dt760_315.ErogLibLettOColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettOColumn), Value, dt760_315.ErogLibLettOColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettO con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettO(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettOColumn), dt760_315.ErogLibLettOColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettDed
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettDed() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettDedColumn), dt760_315.ErogLibLettDedColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettDedColumn), Value, dt760_315.ErogLibLettDedColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettDed con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettDed(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettDedColumn), dt760_315.ErogLibLettDedColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ForzaQuadro
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 1</para>
	''' </summary>
  Public Property ForzaQuadro() As String
    Get
      Return GetFieldString(Me(dt760_315.ForzaQuadroColumn), dt760_315.ForzaQuadroColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.ForzaQuadroColumn), Value, dt760_315.ForzaQuadroColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLibLettO_ter
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLibLettO_ter() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettO_terColumn), dt760_315.ErogLibLettO_terColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLibLettO_terColumn), Value, dt760_315.ErogLibLettO_terColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLibLettO_ter con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLibLettO_ter(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLibLettO_terColumn), dt760_315.ErogLibLettO_terColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna ErogLib17bis
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
  Public Property ErogLib17bis() As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLib17bisColumn), dt760_315.ErogLib17bisColumn.ColumnName)
    End Get
    Set(ByVal Value As Decimal)
      SetField(Me(dt760_315.ErogLib17bisColumn), Value, dt760_315.ErogLib17bisColumn.ColumnName)
    End Set
  End Property
  
	''' <summary>
	''' Restituisce il valore sulla riga corrente per la colonna ErogLib17bis con la possibilità di farsi restituire il valore direttamente in negativo
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: SI</para>
	''' </summary>
Public ReadOnly Property ErogLib17bis(ByVal bolNegative As Boolean) As Decimal
    Get
      Return GetFieldDec(Me(dt760_315.ErogLib17bisColumn), dt760_315.ErogLib17bisColumn.ColumnName, bolNegative)
    End Get
End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna Sys_NumArc
  ''' <para>Chiave primaria: SI</para>
  ''' <para>AllowDBNull: SI</para>
  ''' <para>Lunghezza: 3</para>
	''' </summary>
  Public Property Sys_NumArc() As String
    Get
      Return GetFieldString(Me(dt760_315.Sys_NumArcColumn), dt760_315.Sys_NumArcColumn.ColumnName)
    End Get
    Set(ByVal Value As String)
      SetField(Me(dt760_315.Sys_NumArcColumn), Value, dt760_315.Sys_NumArcColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna Sys_Identity
  ''' <para>Chiave primaria: SI</para>
  ''' <para>AllowDBNull: NO</para>
	''' </summary>
  Public Property Sys_Identity() As Int32
    Get
      Return GetFieldInt(Me(dt760_315.Sys_IdentityColumn), dt760_315.Sys_IdentityColumn.ColumnName)
    End Get
    Set(ByVal Value As Int32)
      SetField(Me(dt760_315.Sys_IdentityColumn), Value, dt760_315.Sys_IdentityColumn.ColumnName)
    End Set
  End Property
	''' <summary>
	''' Restituisce e imposta i valori sulla riga corrente per la colonna Sys_NumDic
  ''' <para>Chiave primaria: NO</para>
  ''' <para>AllowDBNull: NO</para>
	''' </summary>
  Public Property Sys_NumDic() As Int32
    Get
      Return GetFieldInt(Me(dt760_315.Sys_NumDicColumn), dt760_315.Sys_NumDicColumn.ColumnName)
    End Get
    Set(ByVal Value As Int32)
      SetField(Me(dt760_315.Sys_NumDicColumn), Value, dt760_315.Sys_NumDicColumn.ColumnName)
    End Set
  End Property

#End Region

End Class

#End Region

End Class
