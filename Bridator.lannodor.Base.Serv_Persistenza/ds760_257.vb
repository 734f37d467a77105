' A strongly typed DataSet wraps a single table named "760_257" with fifteen columns, plus a row
' class whose properties read and write each column through the DataRowBase helpers. A new
' instance builds the table and its columns in code through the two InitClass methods.
' Deserialization instead rebuilds the schema from the "XmlSchema" string and then calls InitVars
' to bind the cached table and column fields by name. Either path must end with those fields
' pointing at the live table, because every row property reaches its column through the table's
' XxxColumn properties. Rows are keyed by five string columns, and FindByKey looks them up in that
' order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable lets the protected constructor below restore an instance. DebuggerStepThrough makes
''' the debugger step over this class's code rather than into it, and the nested classes carry the
''' same attribute.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_257

  Inherits DataSetBase

  '***Tabelle che fanno parte del DataSet
  Private dt760_257 As _760_257DataTable


  ''' <summary>
  ''' A fresh instance gets its schema from InitClass, not from XML.
  ''' </summary>
  Public Sub New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
    ' The schema travels as XML text under "XmlSchema", so it is read back before anything else,
    ' and the data follows only at the end through GetSerializationData.
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
    ' Without a schema string the class falls back to building its default table with InitClass.
    If Not strSchema Is Nothing Then
      'Ricostruisce DataSet a partire dallo schema definito nella stringa
      Dim ds = New DataSet()
      ds.ReadXmlSchema(New Xml.XmlTextReader(New IO.StringReader(strSchema)))
      'Copia gli elementi nel DataSet della classe
      If Not ds.Tables("760_257") Is Nothing Then
        ' Only the table name is taken here. The empty typed table is added first so that the
        ' Merge below fills columns into an instance of the typed class rather than a plain
        ' DataTable.
        Tables.Add(New _760_257DataTable(ds.Tables("760_257")))
      End If
      DataSetName = ds.DataSetName
      EnforceConstraints = ds.EnforceConstraints
      ' MissingSchemaAction.Add lets the merge add the schema's columns to the typed table.
      ' InitVars has to follow, because the column fields stay Nothing until it runs.
      Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    ' Called last, once the tables and columns exist.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' Rebinds the cached table field by name after the Tables collection was filled outside
  ''' InitClass, as in deserialization or Clone. A missing table leaves the field Nothing and skips
  ''' the column binding.
  ''' </summary>
  Friend Sub InitVars()
    dt760_257 = CType(Tables("760_257"), _760_257DataTable)
    If Not dt760_257 Is Nothing Then dt760_257.InitVars()
  End Sub

  ''' <summary>
  ''' EnforceConstraints True means the table's five-column key is checked as rows are added or
  ''' changed.
  ''' </summary>
  Private Sub InitClass()
    DataSetName = "ds760_257"

    EnforceConstraints = True

    dt760_257 = New _760_257DataTable()
    Tables.Add(dt760_257)

  End Sub

  ''' <summary>
  ''' Returning False tells the DataSet not to persist its Tables collection, which the constructors
  ''' rebuild anyway.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' The same applies to Relations, and this DataSet defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' The match uses Equals on the exact runtime type, so a subclass of objtype never matches, and
  ''' the function returns Nothing when no table matches. For example, GetType(_760_257DataTable)
  ''' returns the one table that InitClass built.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim T As DataTable
    For Each T In Tables
      If T.GetType.Equals(objtype) Then Return CType(T, DataTableBase)
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' Holds whatever InitVars or InitClass last stored, which is Nothing if the table was absent
  ''' when InitVars ran.
  ''' </summary>
  Public ReadOnly Property _760_257() As _760_257DataTable
    Get
      Return dt760_257
    End Get
  End Property

  ''' <summary>
  ''' MyBase.Clone copies the schema into a new ds760_257. InitVars then makes the cached fields
  ''' refer to the table actually held by the clone.
  ''' </summary>
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_257 = CType(MyBase.Clone, ds760_257)
    cln.InitVars()
    Return cln
  End Function

  ''' <summary>
  ''' Columns are created in InitClass for a new table or bound by name in InitVars.
  ''' NewRowFromBuilder and GetRowType make every row of the table a _760_257Row.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_257DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable


    '***Riferimenti alle colonne della tabella
    Private dcFLAG As DataColumn
    ''' <summary>
    ''' These fields are set either by InitClass (new table) or by InitVars (rebinding by name). The
    ''' XxxColumn properties return them, and every row property depends on them.
    ''' </summary>
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcS_CodFis As DataColumn
    Private dcS_Cod As DataColumn
    Private dcS_Data As DataColumn
    Private dcS_Imp As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' Builds a complete table: InitClass supplies the columns and the key, and then the base-class
    ''' properties are set.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_257")
      InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub
    '*******************
    Friend Sub New(ByVal table As DataTable)
      ' Takes only the name of the given table. No columns are copied and InitClass is not run, so
      ' the table starts empty and gets its columns from the Merge in the DataSet's
      ' deserialization constructor. The five properties match those set by the other constructor.
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub


    ''' <summary>
    ''' Called once the columns already exist, from the DataSet's InitVars and from Clone.
    ''' </summary>
    Friend Sub InitVars()
      ' Columns looks up by name; a column absent from the schema leaves bridator field Nothing.
      dcFLAG = Columns("FLAG")
      dcDatVar = Columns("DatVar")
      dcOraVar = Columns("OraVar")
      dcFlagEdit = Columns("FlagEdit")
      dcChiavePadreDic = Columns("ChiavePadreDic")
      dcChiavePadreCustom = Columns("ChiavePadreCustom")
      dcChiaveCustom = Columns("ChiaveCustom")
      dcChiaveMov = Columns("ChiaveMov")
      dcS_CodFis = Columns("S_CodFis")
      dcS_Cod = Columns("S_Cod")
      dcS_Data = Columns("S_Data")
      dcS_Imp = Columns("S_Imp")
      dcSys_NumArc = Columns("Sys_NumArc")
      dcSys_Identity = Columns("Sys_Identity")
      dcSys_NumDic = Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String))
      ' MaxLength makes the column reject longer strings, so storing a two-character value in FLAG
      ' throws ArgumentException. The other string columns follow the same rule with their own
      ' limits.
      dcFLAG.MaxLength = 1
      Columns.Add(dcFLAG)

      dcDatVar = New DataColumn("DatVar", GetType(System.String))
      dcDatVar.MaxLength = 6
      Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String))
      dcOraVar.MaxLength = 4
      Columns.Add(dcOraVar)

      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String))
      dcFlagEdit.MaxLength = 1
      Columns.Add(dcFlagEdit)

      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String))
      dcChiavePadreDic.MaxLength = 4
      ' The "PK" extended property is only metadata on the column and restricts no value. The key
      ' actually enforced is the constraint at the end of InitClass, which also includes
      ' Sys_NumArc.
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreDic)

      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String))
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiavePadreCustom)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String))
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveCustom)

      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String))
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Columns.Add(dcChiaveMov)

      dcS_CodFis = New DataColumn("S_CodFis", GetType(System.String))
      dcS_CodFis.MaxLength = 11
      Columns.Add(dcS_CodFis)

      ' A short integer column, but the row's S_Cod setter lets only 0, 1 and 2 through.
      dcS_Cod = New DataColumn("S_Cod", GetType(System.Int16))
      Columns.Add(dcS_Cod)

      dcS_Data = New DataColumn("S_Data", GetType(System.String))
      dcS_Data.MaxLength = 8
      Columns.Add(dcS_Data)

      dcS_Imp = New DataColumn("S_Imp", GetType(System.Int64))
      Columns.Add(dcS_Imp)

      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String))
      dcSys_NumArc.MaxLength = 3
      Columns.Add(dcSys_NumArc)

      ' Seed 1 and step 1 number new rows 1, 2, 3 and so on within this table. AllowDBNull False
      ' is met because the autoincrement always supplies a value.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32))
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Columns.Add(dcSys_Identity)

      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32))
      ' This column has no default and no autoincrement, so Sys_NumDic must be set on each row
      ' before it is added, or Rows.Add throws NoNullAllowedException.
      dcSys_NumDic.AllowDBNull = False
      Columns.Add(dcSys_NumDic)
      ' The final True makes these five columns the primary key, which lets FindByKey use
      ' Rows.Find. Two rows equal in all five columns raise ConstraintException.
      Constraints.Add(New UniqueConstraint("Uqc760_257", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' Each XxxColumn property returns its cached field, so it is Nothing until InitClass or
    ''' InitVars has bound it.
    ''' </summary>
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

    Public ReadOnly Property ChiaveMovColumn() As DataColumn
      Get
        Return dcChiaveMov
      End Get
    End Property

    Public ReadOnly Property S_CodFisColumn() As DataColumn
      Get
        Return dcS_CodFis
      End Get
    End Property

    Public ReadOnly Property S_CodColumn() As DataColumn
      Get
        Return dcS_Cod
      End Get
    End Property

    Public ReadOnly Property S_DataColumn() As DataColumn
      Get
        Return dcS_Data
      End Get
    End Property

    Public ReadOnly Property S_ImpColumn() As DataColumn
      Get
        Return dcS_Imp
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
    ''' Equals Rows.Count, which includes rows marked Deleted that have not yet been accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' An index outside 0 to Count-1 throws from the row collection. The cast holds because
    ''' NewRowFromBuilder builds every row as a _760_257Row.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_257Row
      Get
        Return CType(Rows(index), _760_257Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' The clone has bridator own column objects, so the cached column fields are rebound by name.
      Dim cln As _760_257DataTable = CType(MyBase.Clone, _760_257DataTable)
      cln.InitVars()
      Return cln
    End Function
    ''' <summary>
    ''' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row stays detached until
    ''' Add_760_257Row, and that is where the key and non-null checks happen.
    ''' </summary>
    Public Function New_760_257Row() As _760_257Row
      Return CType(NewRow, _760_257Row)
    End Function

    ''' <summary>
    ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending delete is
    ''' left for it.
    ''' </summary>
    Public Sub Remove_760_257Row(ByVal row As _760_257Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Throws ArgumentException if the row already belongs to this table or to another one.
    ''' </summary>
    Public Sub Add_760_257Row(ByVal row As _760_257Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Yields rows straight from Rows, so For Each over the table sees every row, deleted ones
    ''' included, typed as Object.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' DataTable calls this whenever it creates a row, so NewRow and data loading both produce
    ''' _760_257Row instances.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_257Row(builder)
    End Function

    ''' <summary>
    ''' Tells DataTable which row type to use when it builds typed row arrays.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_257Row)
    End Function
    'Ricerca riga per chiave primaria
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_NumArc As String) As _760_257Row
      ' Values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
      ' ChiaveCustom, ChiaveMov, Sys_NumArc. No match returns Nothing, and Rows.Find needs the
      ' primary key that InitClass creates.
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_257Row)
    End Function

  End Class

  ''' <summary>
  ''' Each property reads its column through the owning table's XxxColumn property. Reads go to a
  ''' GetField helper that receives the current value and the column name, and writes go to SetField
  ''' with the same column name.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_257Row
    Inherits DataRowBase

    Private dt760_257 As _760_257DataTable
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' The owning table is cached once; every property below reads bridator columns through it.
      Me.dt760_257 = CType(Me.Table, _760_257DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_257.FLAGColumn), dt760_257.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.FLAGColumn), Value, dt760_257.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_257.DatVarColumn), dt760_257.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.DatVarColumn), Value, dt760_257.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_257.OraVarColumn), dt760_257.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.OraVarColumn), Value, dt760_257.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_257.FlagEditColumn), dt760_257.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.FlagEditColumn), Value, dt760_257.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt760_257.ChiavePadreDicColumn), dt760_257.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.ChiavePadreDicColumn), Value, dt760_257.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt760_257.ChiavePadreCustomColumn), dt760_257.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.ChiavePadreCustomColumn), Value, dt760_257.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_257.ChiaveCustomColumn), dt760_257.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.ChiaveCustomColumn), Value, dt760_257.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As String
      Get
        Return GetFieldString(Me(dt760_257.ChiaveMovColumn), dt760_257.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.ChiaveMovColumn), Value, dt760_257.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property S_CodFis() As String
      Get
        Return GetFieldString(Me(dt760_257.S_CodFisColumn), dt760_257.S_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.S_CodFisColumn), Value, dt760_257.S_CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads through GetFieldShort to match the Int16 column, while the setter below adds a range
    ''' check that no other property has.
    ''' </summary>
    Public Property S_Cod() As Int16
      Get
        Return GetFieldShort(Me(dt760_257.S_CodColumn), dt760_257.S_CodColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)

        'Controllo che il valore del combo sia compresa tra quelli ammessi;
        'effettuo il controllo sull'assegnamento di un valore al campo e non al 
        'combo perche ricordiamo che nei DList lo stesso campo puo' essere in input
        'in presenza di range di ricerca
        Const strLI As String = "0|1|2"
        ' "0|1|2" is searched as a substring, so only 0, 1 and 2 pass: every longer piece of it
        ' holds a "|", so 10, 12 or -1 fail. A rejected value only raises a message box; the field
        ' keeps bridator old value and no exception reaches the caller.
        If Not strLI.Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S_Cod della tabella 760_257", Value.ToString))
        Else
          SetField(Me(dt760_257.S_CodColumn), Value, dt760_257.S_CodColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property S_Data() As String
      Get
        Return GetFieldString(Me(dt760_257.S_DataColumn), dt760_257.S_DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.S_DataColumn), Value, dt760_257.S_DataColumn.ColumnName)
      End Set
    End Property

    Public Property S_Imp() As Int64
      Get
        Return GetFieldlong(Me(dt760_257.S_ImpColumn), dt760_257.S_ImpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        SetField(Me(dt760_257.S_ImpColumn), Value, dt760_257.S_ImpColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The parameterless S_Imp getter always passes False as the last GetFieldlong argument, and
    ''' this overload lets the caller choose that flag.
    ''' </summary>
    Public ReadOnly Property [S_Imp](ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_257.S_ImpColumn), dt760_257.S_ImpColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_257.Sys_NumArcColumn), dt760_257.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_257.Sys_NumArcColumn), Value, dt760_257.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_257.Sys_IdentityColumn), dt760_257.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Writing here replaces the value the autoincrement assigned to this row.
        SetField(Me(dt760_257.Sys_IdentityColumn), Value, dt760_257.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Because its column refuses DBNull, this property has to be assigned before the row is added
    ''' to the table.
    ''' </summary>
    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt760_257.Sys_NumDicColumn), dt760_257.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_257.Sys_NumDicColumn), Value, dt760_257.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
