Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Data

<Serializable(), System.Diagnostics.DebuggerStepThrough()>
Public Class ds760_276
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Private dt760_276 As _760_276DataTable

  Public Sub New()
    InitClass()
  End Sub

  ' 
  '	Inizializzazione della dataset quando viene letta da
  ' un flusso di serializzazione
  '
  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

    ' The XmlSchema entry is optional. When it is absent, the standard schema is built instead,
    ' and rows are still loaded by GetSerializationData further down.
    If strSchema Is Nothing = False Then

      Dim ds As System.Data.DataSet = New System.Data.DataSet()
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

      If Not (ds.Tables("760_276") Is Nothing) Then
        ' The typed table must be in Tables before Merge. Otherwise Merge would add a plain
        ' DataTable named "760_276", and InitVars would fail to cast it. This constructor overload
        ' copies only the name, so Merge supplies bridator columns.
        Me.Tables.Add(New _760_276DataTable(ds.Tables("760_276")))
      End If

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add copies the columns of the serialized schema into the still-empty
      ' typed table. EnforceConstraints is copied first, so the merged table keeps the same
      ' constraint checking.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must run after Merge, because only then do the named columns exist for the typed
      ' fields to point at.
      Me.InitVars()

    Else

      InitClass()

    End If
    ' Row data is read here, after the schema is in place, whichever branch built it.
    GetSerializationData(info, context)

  End Sub

  '
  '	Inizializza i membri riferiti alla Tabelle e ai Campi
  '	della DataSet
  '
  Friend Overloads Sub InitVars()
    ' When no table named "760_276" is present, the field becomes Nothing, and the column binding
    ' is skipped.
    dt760_276 = CType(Me.Tables("760_276"), _760_276DataTable)
    If Not (dt760_276 Is Nothing) Then
      dt760_276.InitVars()
    End If
  End Sub

  '
  '	Costruzione delle informazioni sulla schema della dataset
  '
  Private Sub InitClass()
    Me.DataSetName = "ds760_276"
    Me.EnforceConstraints = True

    dt760_276 = New _760_276DataTable()
    Tables.Add(dt760_276)
  End Sub

  '
  '   Questo procedimento serve per prevenire un bug di .Net Framework
  '   che crea un errore di runtime quando la SerializationFormat della 
  '   dataset è impostata a Binary
  '
  Protected Overrides Function ShouldSerializeTables() As Boolean
    ' The schema is instead written to and read from the XmlSchema entry that the serialization
    ' constructor uses.
    Return False
  End Function

  '
  '   Questo procedimento serve per prevenire un bug di .Net Framework
  '   che crea un errore di runtime quando la SerializationFormat della 
  '   dataset è impostata a Binary
  '
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Only an exact type match counts, so a subclass of objtype is not returned. Nothing is returned
  ''' when no table matches. objtype should be a DataTableBase type, because the match is returned
  ''' as one.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Dim objtable As DataTable
    For Each objtable In Me.Tables
      If objtable.GetType.Equals(objtype) Then Return objtable
    Next
    Return Nothing
  End Function

  '
  '	Ottiene la tabella '760_276'
  '
  Public ReadOnly Property _760_276() As _760_276DataTable
    Get
      Return dt760_276
    End Get
  End Property

  '
  '	Ottiene lo schema della dataset clonata
  '
  Public Overrides Function Clone() As System.Data.DataSet
    ' InitVars rebinds the typed field to the table that belongs to the clone, so the _760_276
    ' property returns the clone's table.
    Dim cln As ds760_276 = CType(MyBase.Clone(), ds760_276)
    cln.InitVars()
    Return cln
  End Function

  '
  '	Classe che rappresenta la tabella '760_276'
  '
  <System.Diagnostics.DebuggerStepThrough()>
  Public Class _760_276DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements System.Collections.IEnumerable

    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcCalc_NC As DataColumn
    Private dcNC1 As DataColumn
    Private dcNC2 As DataColumn
    Private dcNC3 As DataColumn
    Private dcNC4 As DataColumn
    Private dcNC1_Acc As DataColumn
    Private dcNC2_Acc As DataColumn
    Private dcNC3_Acc As DataColumn
    Private dcNC4_Acc As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    Friend Sub New()
      MyBase.New("760_276")
      InitClass()
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' This overload does not call InitClass. Bridator columns come from the Merge in the serialization
    ''' constructor, and bridator column fields stay Nothing until InitVars runs. The properties set here
    ''' must match those in the other constructor.
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "TELROTRO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    '
    '	Inizializza i membri riferiti alle colonne della tabella
    '
    Friend Sub InitVars()
      ' A column is found by name here, and a name not present in the table leaves bridator field
      ' Nothing. The typed row properties then fail when they are used, so these names must match
      ' InitClass exactly.
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcCalc_NC = MyBase.Columns("Calc_NC")
      Me.dcNC1 = MyBase.Columns("NC1")
      Me.dcNC2 = MyBase.Columns("NC2")
      Me.dcNC3 = MyBase.Columns("NC3")
      Me.dcNC4 = MyBase.Columns("NC4")
      Me.dcNC1_Acc = MyBase.Columns("NC1_Acc")
      Me.dcNC2_Acc = MyBase.Columns("NC2_Acc")
      Me.dcNC3_Acc = MyBase.Columns("NC3_Acc")
      Me.dcNC4_Acc = MyBase.Columns("NC4_Acc")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    '
    '	Inizializza lo schema della tabella
    '
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' The MaxLength values below limit string length in the table. For example, storing seven
      ' characters in DatVar is rejected.
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The "PK" extended property only marks the column for other code that reads it. It does not
      ' create a constraint by itself.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcCalc_NC = New DataColumn("Calc_NC", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalc_NC)
      dcNC1 = New DataColumn("NC1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC1)
      dcNC2 = New DataColumn("NC2", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC2)
      dcNC3 = New DataColumn("NC3", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC3)
      dcNC4 = New DataColumn("NC4", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC4)
      dcNC1_Acc = New DataColumn("NC1_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC1_Acc)
      dcNC2_Acc = New DataColumn("NC2_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC2_Acc)
      dcNC3_Acc = New DataColumn("NC3_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC3_Acc)
      dcNC4_Acc = New DataColumn("NC4_Acc", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNC4_Acc)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      ' Every table instance numbers bridator own new rows 1, 2, 3 and so on. These numbers are local
      ' to the table and are never read from a database here.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      ' A row must have Sys_NumDic set before it is added, or the add fails.
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)

      ' Because isPrimaryKey is True, these three columns become the table's primary key.
      ' FindByKey depends on this, and ADO.NET makes the key columns non-nullable. With
      ' EnforceConstraints on, adding a second row with the same three values raises a
      ' ConstraintException. Sys_NumArc belongs to the key even though it has no "PK" extended
      ' property.
      Me.Constraints.Add(New UniqueConstraint("Uqc760_276", New DataColumn() {dcChiavePadre,
                                                                              dcChiaveCustom,
                                                                              dcSys_NumArc},
                                                            True))

    End Sub

    '
    '	Ottiene il campo 'FLAG' associato alla tabella
    '
    Public ReadOnly Property FLAGColumn() As DataColumn
      Get
        Return dcFLAG
      End Get
    End Property

    '
    '	Ottiene il campo 'DatVar' associato alla tabella
    '
    Public ReadOnly Property DatVarColumn() As DataColumn
      Get
        Return dcDatVar
      End Get
    End Property

    '
    '	Ottiene il campo 'OraVar' associato alla tabella
    '
    Public ReadOnly Property OraVarColumn() As DataColumn
      Get
        Return dcOraVar
      End Get
    End Property

    '
    '	Ottiene il campo 'FlagEdit' associato alla tabella
    '
    Public ReadOnly Property FlagEditColumn() As DataColumn
      Get
        Return dcFlagEdit
      End Get
    End Property

    '
    '	Ottiene il campo 'ChiavePadre' associato alla tabella
    '
    Public ReadOnly Property ChiavePadreColumn() As DataColumn
      Get
        Return dcChiavePadre
      End Get
    End Property

    '
    '	Ottiene il campo 'ChiaveCustom' associato alla tabella
    '
    Public ReadOnly Property ChiaveCustomColumn() As DataColumn
      Get
        Return dcChiaveCustom
      End Get
    End Property

    '
    '	Ottiene il campo 'Calc_NC' associato alla tabella
    '
    Public ReadOnly Property Calc_NCColumn() As DataColumn
      Get
        Return dcCalc_NC
      End Get
    End Property

    '
    '	Ottiene il campo 'NC1' associato alla tabella
    '
    Public ReadOnly Property NC1Column() As DataColumn
      Get
        Return dcNC1
      End Get
    End Property

    '
    '	Ottiene il campo 'NC2' associato alla tabella
    '
    Public ReadOnly Property NC2Column() As DataColumn
      Get
        Return dcNC2
      End Get
    End Property

    '
    '	Ottiene il campo 'NC3' associato alla tabella
    '
    Public ReadOnly Property NC3Column() As DataColumn
      Get
        Return dcNC3
      End Get
    End Property

    '
    '	Ottiene il campo 'NC4' associato alla tabella
    '
    Public ReadOnly Property NC4Column() As DataColumn
      Get
        Return dcNC4
      End Get
    End Property

    '
    '	Ottiene il campo 'NC1_Acc' associato alla tabella
    '
    Public ReadOnly Property NC1_AccColumn() As DataColumn
      Get
        Return dcNC1_Acc
      End Get
    End Property

    '
    '	Ottiene il campo 'NC2_Acc' associato alla tabella
    '
    Public ReadOnly Property NC2_AccColumn() As DataColumn
      Get
        Return dcNC2_Acc
      End Get
    End Property

    '
    '	Ottiene il campo 'NC3_Acc' associato alla tabella
    '
    Public ReadOnly Property NC3_AccColumn() As DataColumn
      Get
        Return dcNC3_Acc
      End Get
    End Property

    '
    '	Ottiene il campo 'NC4_Acc' associato alla tabella
    '
    Public ReadOnly Property NC4_AccColumn() As DataColumn
      Get
        Return dcNC4_Acc
      End Get
    End Property

    '
    '	Ottiene il campo 'Sys_NumArc' associato alla tabella
    '
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

    '
    '	Ottiene il campo 'Sys_Identity' associato alla tabella
    '
    Public ReadOnly Property Sys_IdentityColumn() As DataColumn
      Get
        Return dcSys_Identity
      End Get
    End Property

    '
    '	Ottiene il campo 'Sys_NumDic' associato alla tabella
    '
    Public ReadOnly Property Sys_NumDicColumn() As DataColumn
      Get
        Return dcSys_NumDic
      End Get
    End Property

    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_276Row
      Get
        ' An index outside 0 to Count - 1 raises the usual Rows indexing exception.
        Return CType(MyBase.Rows(index), _760_276Row)
      End Get
    End Property

    '
    '	Ottiene lo schema della tabella clonata
    '
    Public Overrides Function Clone() As System.Data.DataTable
      ' The clone's column fields are rebound by name to bridator own columns, so bridator typed row
      ' accessors work on the copy.
      Dim cln As _760_276DataTable = CType(MyBase.Clone(), _760_276DataTable)
      cln.InitVars()
      Return cln
    End Function

    '
    '	Crea una nuova riga della tabella vuota
    '
    Public Function New_760_276Row() As _760_276Row
      Return CType(Me.NewRow(), _760_276Row)
    End Function

    '
    '	Rimuove la riga
    '
    Public Sub Remove_760_276Row(ByVal row As _760_276Row)
      ' The row must belong to this table, otherwise Rows.Remove raises an exception.
      Me.Rows.Remove(row)
    End Sub

    '
    '	Aggiunge la riga alla tabella
    '
    Public Sub Add_760_276Row(ByVal row As _760_276Row)
      ' The unique key and the non-null Sys_NumDic rule are checked at this point.
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator _
                    Implements System.Collections.IEnumerable.GetEnumerator
      ' The enumerated items are typed as DataRow, but each one is a _760_276Row.
      Return Me.Rows.GetEnumerator()
    End Function

    '
    '	Crea una nuova riga in una determinata tabella
    '
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' Together with GetRowType, this makes NewRow build _760_276Row objects. The casts in
      ' New_760_276Row and Item depend on it.
      Return New _760_276Row(builder)
    End Function

    '
    '	Ottiene il tipo di riga che viene utilizzato nella tabella.
    '
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_276Row)
    End Function

    '
    '	Ricerca di riga attraverso l'utilizzo della chiave primaria
    '
    Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_NumArc As System.String) As _760_276Row
      ' The values must be given in key order: ChiavePadre, ChiaveCustom, Sys_NumArc. Nothing is
      ' returned when no row matches.
      Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_276Row)
    End Function
  End Class

  '
  '	Classe che rappresenta la riga della tabella '760_276'
  '
  <System.Diagnostics.DebuggerStepThrough()>
  Public Class _760_276Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
    Private dt760_276 As _760_276DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Rows are created only through NewRowFromBuilder, so Table is always the typed table here
      ' and the cast holds.
      dt760_276 = CType(Me.Table, _760_276DataTable)
    End Sub

    '
    '	Ottiene oppure imposta la valore associato al campo 'FLAG'
    '
    Public Property FLAG() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.FLAGColumn), dt760_276.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.FLAGColumn), Value, dt760_276.FLAGColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'DatVar'
    '
    Public Property DatVar() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.DatVarColumn), dt760_276.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.DatVarColumn), Value, dt760_276.DatVarColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'OraVar'
    '
    Public Property OraVar() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.OraVarColumn), dt760_276.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.OraVarColumn), Value, dt760_276.OraVarColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'FlagEdit'
    '
    Public Property FlagEdit() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.FlagEditColumn), dt760_276.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.FlagEditColumn), Value, dt760_276.FlagEditColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'ChiavePadre'
    '
    Public Property ChiavePadre() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.ChiavePadreColumn), dt760_276.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.ChiavePadreColumn), Value, dt760_276.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'ChiaveCustom'
    '
    Public Property ChiaveCustom() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.ChiaveCustomColumn), dt760_276.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.ChiaveCustomColumn), Value, dt760_276.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'Calc_NC'
    '
    Public Property Calc_NC() As Int16
      Get
        Return MyBase.GetFieldShort(Me.Item(dt760_276.Calc_NCColumn), dt760_276.Calc_NCColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Because Value.ToString is searched inside "0|1", only 0 and 1 pass. Any other value, for
        ' example 2 or -1, shows a message box and leaves the field unchanged. The caller gets no
        ' exception and cannot tell the set was refused.
        If "0|1".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_NC della tabella 760_276", Value.ToString))
        Else
          MyBase.SetField(Me.Item(dt760_276.Calc_NCColumn), Value, dt760_276.Calc_NCColumn.ColumnName)
        End If
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC1'
    '
    Public Property NC1() As Int64
      Get
        ' The overload without a parameter always passes False as the third argument to
        ' GetFieldlong. The overloads that take bolNegative pass the caller's choice instead.
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC1Column), dt760_276.NC1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC1Column), Value, dt760_276.NC1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This overload only reads the field. Writing to it goes through the overload without a
    ''' parameter.
    ''' </summary>
    Public ReadOnly Property NC1(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC1Column), dt760_276.NC1Column.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC2'
    '
    Public Property NC2() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC2Column), dt760_276.NC2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC2Column), Value, dt760_276.NC2Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC2(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC2Column), dt760_276.NC2Column.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC3'
    '
    Public Property NC3() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC3Column), dt760_276.NC3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC3Column), Value, dt760_276.NC3Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC3(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC3Column), dt760_276.NC3Column.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC4'
    '
    Public Property NC4() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC4Column), dt760_276.NC4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC4Column), Value, dt760_276.NC4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC4(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC4Column), dt760_276.NC4Column.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC1_Acc'
    '
    Public Property NC1_Acc() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC1_AccColumn), dt760_276.NC1_AccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC1_AccColumn), Value, dt760_276.NC1_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC1_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC1_AccColumn), dt760_276.NC1_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC2_Acc'
    '
    Public Property NC2_Acc() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC2_AccColumn), dt760_276.NC2_AccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC2_AccColumn), Value, dt760_276.NC2_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC2_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC2_AccColumn), dt760_276.NC2_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC3_Acc'
    '
    Public Property NC3_Acc() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC3_AccColumn), dt760_276.NC3_AccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC3_AccColumn), Value, dt760_276.NC3_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC3_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC3_AccColumn), dt760_276.NC3_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'NC4_Acc'
    '
    Public Property NC4_Acc() As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC4_AccColumn), dt760_276.NC4_AccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        MyBase.SetField(Me.Item(dt760_276.NC4_AccColumn), Value, dt760_276.NC4_AccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NC4_Acc(ByVal bolNegative As Boolean) As Int64
      Get
        Return MyBase.GetFieldlong(Me.Item(dt760_276.NC4_AccColumn), dt760_276.NC4_AccColumn.ColumnName, bolNegative)
      End Get
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'Sys_NumArc'
    '
    Public Property Sys_NumArc() As String
      Get
        Return MyBase.GetFieldString(Me.Item(dt760_276.Sys_NumArcColumn), dt760_276.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(Me.Item(dt760_276.Sys_NumArcColumn), Value, dt760_276.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'Sys_Identity'
    '
    Public Property Sys_Identity() As Integer
      Get
        Return MyBase.GetFieldInt(Me.Item(dt760_276.Sys_IdentityColumn), dt760_276.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Sys_Identity normally receives bridator value from AutoIncrement. Setting it by hand can
        ' create a value that a later automatic one repeats.
        MyBase.SetField(Me.Item(dt760_276.Sys_IdentityColumn), Value, dt760_276.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    '
    '	Ottiene oppure imposta la valore associato al campo 'Sys_NumDic'
    '
    Public Property Sys_NumDic() As Integer
      Get
        Return MyBase.GetFieldInt(Me.Item(dt760_276.Sys_NumDicColumn), dt760_276.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        MyBase.SetField(Me.Item(dt760_276.Sys_NumDicColumn), Value, dt760_276.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
