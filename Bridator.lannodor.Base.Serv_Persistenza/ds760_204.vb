' Defines a typed DataSet that holds one typed table, named "760_204", together with its typed row
' class. The table builds its columns in code, keeps each one in a private field, and makes a
' five-column unique constraint its primary key, so FindByKey can look rows up with Rows.Find.
' Each row caches its owning table and reaches its columns through that table's fields, so those
' fields must be bound before any typed property is read. New instances bind the fields while
' InitClass creates the columns. Clones and instances rebuilt from a serialized schema bind them
' afterwards through InitVars, once the columns exist.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' The single table is exposed through the _760_204 property and the dt760_204 field. Every
''' constructor path ends with that field set by InitClass or InitVars. It stays Nothing only when a
''' deserialized schema has no "760_204" table.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_204
  Inherits DataSetBase

#Region " Tables "
  ''' <summary>
  ''' This typed table has one row per key of ChiavePadreDic, ChiavePadreCustom, ChiaveCustom,
  ''' ChiaveMov and Sys_NumArc. Bridator columns are exposed both as DataColumn objects and as typed row
  ''' properties.
  ''' </summary>
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_204DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable

    ''' <summary>
    ''' Each field holds the DataColumn of the same name. InitClass fills these fields as it creates
    ''' the columns, and InitVars fills them by name when the columns already exist.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadreDic As DataColumn
    Private dcChiavePadreCustom As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcChiaveMov As DataColumn
    Private dcCalcolo As DataColumn
    Private dcValPart As DataColumn
    Private dcImposta As DataColumn
    Private dcRate As DataColumn
    Private dcVers As DataColumn
    Private dcRata As DataColumn
    Private dcRataII As DataColumn
    Private dcRataIIInt As DataColumn
    Private dcRataIITot As DataColumn
    Private dcRataIII As DataColumn
    Private dcRataIIIInt As DataColumn
    Private dcRataIIITot As DataColumn
    Private dcGiaVersata As DataColumn
    Private dcTerrPartPoss As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn

    ''' <summary>
    ''' InitClass runs first and creates every column and the constraint. The base-class settings
    ''' are then assigned, and the table-copying constructor below assigns the same values.
    ''' </summary>
    Friend Sub New()
      MyBase.New("760_204")
      InitClass()
      NomeDatabase = "TELROTRO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
    End Sub

    ''' <summary>
    ''' Only the table name is taken from the argument. No columns are created here and the column
    ''' fields stay Nothing, so the dataset's schema constructor merges the columns in and calls
    ''' InitVars afterwards.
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
    ''' Binds each field by column name. A column missing from the table leaves bridator field Nothing,
    ''' and the typed property for it then fails.
    ''' </summary>
    Friend Sub InitVars()
      dcFLAG = Me.Columns("FLAG")
      dcDatVar = Me.Columns("DatVar")
      dcOraVar = Me.Columns("OraVar")
      dcFlagEdit = Me.Columns("FlagEdit")
      dcChiavePadreDic = Me.Columns("ChiavePadreDic")
      dcChiavePadreCustom = Me.Columns("ChiavePadreCustom")
      dcChiaveCustom = Me.Columns("ChiaveCustom")
      dcChiaveMov = Me.Columns("ChiaveMov")
      dcCalcolo = Me.Columns("Calcolo")
      dcValPart = Me.Columns("ValPart")
      dcImposta = Me.Columns("Imposta")
      dcRate = Me.Columns("Rate")
      dcVers = Me.Columns("Vers")
      dcRata = Me.Columns("Rata")
      dcRataII = Me.Columns("RataII")
      dcRataIIInt = Me.Columns("RataIIInt")
      dcRataIITot = Me.Columns("RataIITot")
      dcRataIII = Me.Columns("RataIII")
      dcRataIIIInt = Me.Columns("RataIIIInt")
      dcRataIIITot = Me.Columns("RataIIITot")
      dcGiaVersata = Me.Columns("GiaVersata")
      dcTerrPartPoss = Me.Columns("TerrPartPoss")
      dcSys_NumArc = Me.Columns("Sys_NumArc")
      dcSys_Identity = Me.Columns("Sys_Identity")
      dcSys_NumDic = Me.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      ' Columns are added in this order, so their ordinal positions run from FLAG to Sys_NumDic.
      ' MaxLength caps string length: assigning a seven-character value to DatVar, whose limit is
      ' 6, makes ADO.NET throw an ArgumentException.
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
      ' The four Chiave columns carry a "PK" extended property. ADO.NET itself does not act on
      ' that property; the primary key comes from the constraint added at the end of InitClass.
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
      dcChiaveMov = New DataColumn("ChiaveMov", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveMov.MaxLength = 4
      dcChiaveMov.ExtendedProperties.Add("PK", True)
      Me.Columns.Add(dcChiaveMov)
      ' The column accepts any Int16, but the row's Calcolo setter only lets 0 or 1 through.
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcCalcolo)
      dcValPart = New DataColumn("ValPart", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcValPart)
      dcImposta = New DataColumn("Imposta", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcImposta)
      dcRate = New DataColumn("Rate", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcRate.MaxLength = 1
      Me.Columns.Add(dcRate)
      dcVers = New DataColumn("Vers", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcVers.MaxLength = 1
      Me.Columns.Add(dcVers)
      dcRata = New DataColumn("Rata", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRata)
      dcRataII = New DataColumn("RataII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRataII)
      dcRataIIInt = New DataColumn("RataIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRataIIInt)
      dcRataIITot = New DataColumn("RataIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRataIITot)
      dcRataIII = New DataColumn("RataIII", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRataIII)
      dcRataIIIInt = New DataColumn("RataIIIInt", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRataIIIInt)
      dcRataIIITot = New DataColumn("RataIIITot", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      Me.Columns.Add(dcRataIIITot)
      dcGiaVersata = New DataColumn("GiaVersata", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcGiaVersata.MaxLength = 1
      Me.Columns.Add(dcGiaVersata)
      dcTerrPartPoss = New DataColumn("TerrPartPoss", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcTerrPartPoss.MaxLength = 1
      Me.Columns.Add(dcTerrPartPoss)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      Me.Columns.Add(dcSys_NumArc)
      ' The column is auto-incremented from 1 in steps of 1, so successive new rows get 1, 2, 3
      ' and so on. Because the value is generated when the row is created, AllowDBNull False is
      ' always met for this column.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      Me.Columns.Add(dcSys_Identity)
      ' The column has no default value and no auto-increment. A row whose Sys_NumDic is still
      ' DBNull is rejected with a NoNullAllowedException when it is added to the table.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      Me.Columns.Add(dcSys_NumDic)

      ' The final True makes this constraint the table's primary key, which also sets AllowDBNull
      ' False on its five columns. While EnforceConstraints is on, adding a second row with the
      ' same five key values raises a ConstraintException.
      Constraints.Add(New System.Data.UniqueConstraint("Uqc760_204", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcChiaveMov, dcSys_NumArc}, True))
    End Sub

    ''' <summary>
    ''' This and the following Column properties return the bound field, which is Nothing until
    ''' InitClass or InitVars has run.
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

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property ValPartColumn() As DataColumn
      Get
        Return dcValPart
      End Get
    End Property

    Public ReadOnly Property ImpostaColumn() As DataColumn
      Get
        Return dcImposta
      End Get
    End Property

    Public ReadOnly Property RateColumn() As DataColumn
      Get
        Return dcRate
      End Get
    End Property

    Public ReadOnly Property VersColumn() As DataColumn
      Get
        Return dcVers
      End Get
    End Property

    Public ReadOnly Property RataColumn() As DataColumn
      Get
        Return dcRata
      End Get
    End Property

    Public ReadOnly Property RataIIColumn() As DataColumn
      Get
        Return dcRataII
      End Get
    End Property

    Public ReadOnly Property RataIIIntColumn() As DataColumn
      Get
        Return dcRataIIInt
      End Get
    End Property

    Public ReadOnly Property RataIITotColumn() As DataColumn
      Get
        Return dcRataIITot
      End Get
    End Property

    Public ReadOnly Property RataIIIColumn() As DataColumn
      Get
        Return dcRataIII
      End Get
    End Property

    Public ReadOnly Property RataIIIIntColumn() As DataColumn
      Get
        Return dcRataIIIInt
      End Get
    End Property

    Public ReadOnly Property RataIIITotColumn() As DataColumn
      Get
        Return dcRataIIITot
      End Get
    End Property

    Public ReadOnly Property GiaVersataColumn() As DataColumn
      Get
        Return dcGiaVersata
      End Get
    End Property

    Public ReadOnly Property TerrPartPossColumn() As DataColumn
      Get
        Return dcTerrPartPoss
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
    ''' The value equals Rows.Count, so it includes rows marked Deleted that have not yet been
    ''' accepted.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' The cast succeeds because NewRowFromBuilder creates every row as a _760_204Row. An index
    ''' outside the Rows range throws IndexOutOfRangeException.
    ''' </summary>
    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_204Row
      Get
        Return CType(Rows(index), _760_204Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      ' Rebinds the column fields on the copy, so bridator typed accessors resolve against the copy's
      ' own Columns collection.
      Dim cln As _760_204DataTable = CType(MyBase.Clone, _760_204DataTable)
      cln.InitVars()
      Return cln
    End Function

    ''' <summary>
    ''' NewRow returns a detached row that already holds its next Sys_Identity value. The row is not
    ''' in Rows until it is passed to Add_760_204Row.
    ''' </summary>
    Public Function New_760_204Row() As _760_204Row
      Return CType(NewRow(), _760_204Row)
    End Function

    ''' <summary>
    ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted, so
    ''' it leaves no pending deletion among the table's changes.
    ''' </summary>
    Public Sub Remove_760_204Row(ByVal row As _760_204Row)
      Rows.Remove(row)
    End Sub

    ''' <summary>
    ''' Constraint checks happen here. A duplicate key or a null Sys_NumDic throws, and the row then
    ''' stays detached.
    ''' </summary>
    Public Sub Add_760_204Row(ByVal row As _760_204Row)
      Rows.Add(row)
    End Sub

    ''' <summary>
    ''' Rows are yielded as DataRow objects, in Rows order, and rows marked Deleted are included.
    ''' </summary>
    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator()
    End Function

    ''' <summary>
    ''' NewRow calls this method. It is what makes every row of this table a _760_204Row, so the
    ''' casts in Item, New_760_204Row and FindByKey succeed.
    ''' </summary>
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_204Row(builder)
    End Function

    ''' <summary>
    ''' This gives the base DataTable the row type it uses when it creates typed row arrays.
    ''' </summary>
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_204Row)
    End Function

    ''' <summary>
    ''' The arguments must follow the constraint's column order. Rows.Find searches the primary key
    ''' and returns Nothing when no row matches, which the cast passes through as Nothing.
    ''' </summary>
    Public Function FindByKey(ByVal ChiavePadreDic As System.String, ByVal ChiavePadreCustom As System.String, ByVal ChiaveCustom As System.String, ByVal ChiaveMov As System.String, ByVal Sys_NumArc As System.String) As _760_204Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, ChiaveMov, Sys_NumArc}), _760_204Row)
    End Function

  End Class
#End Region

#Region " Rows "
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_204Row
    Inherits DataRowBase

    Private dt760_204 As _760_204DataTable

    ''' <summary>
    ''' Caches the owning typed table once, so each property reads bridator column objects without
    ''' casting again.
    ''' </summary>
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt760_204 = CType(Me.Table, _760_204DataTable)
    End Sub

    ''' <summary>
    ''' Every property below follows this pattern: it reads or writes through the cached table's
    ''' column object and passes the column name to the base helpers GetField... and SetField.
    ''' </summary>
    Public Property FLAG() As System.String
      Get
        Return GetFieldString(Me(dt760_204.FLAGColumn), dt760_204.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.FLAGColumn), Value, dt760_204.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As System.String
      Get
        Return GetFieldString(Me(dt760_204.DatVarColumn), dt760_204.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.DatVarColumn), Value, dt760_204.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As System.String
      Get
        Return GetFieldString(Me(dt760_204.OraVarColumn), dt760_204.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.OraVarColumn), Value, dt760_204.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As System.String
      Get
        Return GetFieldString(Me(dt760_204.FlagEditColumn), dt760_204.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.FlagEditColumn), Value, dt760_204.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As System.String
      Get
        Return GetFieldString(Me(dt760_204.ChiavePadreDicColumn), dt760_204.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.ChiavePadreDicColumn), Value, dt760_204.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As System.String
      Get
        Return GetFieldString(Me(dt760_204.ChiavePadreCustomColumn), dt760_204.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.ChiavePadreCustomColumn), Value, dt760_204.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As System.String
      Get
        Return GetFieldString(Me(dt760_204.ChiaveCustomColumn), dt760_204.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.ChiaveCustomColumn), Value, dt760_204.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveMov() As System.String
      Get
        Return GetFieldString(Me(dt760_204.ChiaveMovColumn), dt760_204.ChiaveMovColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.ChiaveMovColumn), Value, dt760_204.ChiaveMovColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As System.Int16
      Get
        Return GetFieldShort(Me(dt760_204.CalcoloColumn), dt760_204.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int16)
        ' Value.ToString is checked as a substring of "0|1". For example, 0 gives "0" and 1 gives
        ' "1", and both are stored. A value such as 2, 10 or -1 is not a substring, so a message
        ' box is shown and the stored value stays as it was.
        If Not "0|1".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_204", Value.ToString))
          Exit Property
        End If

        SetField(Me(dt760_204.CalcoloColumn), Value, dt760_204.CalcoloColumn.ColumnName)
      End Set
    End Property

    Public Property ValPart() As System.Int64
      Get
        Return GetFieldlong(Me(dt760_204.ValPartColumn), dt760_204.ValPartColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_204.ValPartColumn), Value, dt760_204.ValPartColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This read-only overload takes an extra Boolean and hands it on to GetFieldlong. The Rata,
    ''' RataII, RataIIInt, RataIITot, RataIII, RataIIIInt and RataIIITot overloads below work the
    ''' same way.
    ''' </summary>
    Public ReadOnly Property ValPart(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_204.ValPartColumn), dt760_204.ValPartColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Imposta() As System.Int64
      Get
        Return GetFieldlong(Me(dt760_204.ImpostaColumn), dt760_204.ImpostaColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_204.ImpostaColumn), Value, dt760_204.ImpostaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Imposta(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_204.ImpostaColumn), dt760_204.ImpostaColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Rate() As System.String
      Get
        Return GetFieldString(Me(dt760_204.RateColumn), dt760_204.RateColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.RateColumn), Value, dt760_204.RateColumn.ColumnName)
      End Set
    End Property

    Public Property Vers() As System.String
      Get
        Return GetFieldString(Me(dt760_204.VersColumn), dt760_204.VersColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.VersColumn), Value, dt760_204.VersColumn.ColumnName)
      End Set
    End Property

    Public Property Rata() As System.Int64
      Get
        Return GetFieldlong(Me(dt760_204.RataColumn), dt760_204.RataColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int64)
        SetField(Me(dt760_204.RataColumn), Value, dt760_204.RataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Rata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_204.RataColumn), dt760_204.RataColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property RataII() As System.Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIColumn), dt760_204.RataIIColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me(dt760_204.RataIIColumn), Value, dt760_204.RataIIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RataII(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIColumn), dt760_204.RataIIColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property RataIIInt() As System.Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIIntColumn), dt760_204.RataIIIntColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me(dt760_204.RataIIIntColumn), Value, dt760_204.RataIIIntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RataIIInt(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIIntColumn), dt760_204.RataIIIntColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property RataIITot() As System.Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIITotColumn), dt760_204.RataIITotColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me(dt760_204.RataIITotColumn), Value, dt760_204.RataIITotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RataIITot(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIITotColumn), dt760_204.RataIITotColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property RataIII() As System.Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIIColumn), dt760_204.RataIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me(dt760_204.RataIIIColumn), Value, dt760_204.RataIIIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RataIII(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIIColumn), dt760_204.RataIIIColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property RataIIIInt() As System.Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIIIntColumn), dt760_204.RataIIIIntColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me(dt760_204.RataIIIIntColumn), Value, dt760_204.RataIIIIntColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RataIIIInt(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIIIntColumn), dt760_204.RataIIIIntColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property RataIIITot() As System.Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIITotColumn), dt760_204.RataIIITotColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Decimal)
        SetField(Me(dt760_204.RataIIITotColumn), Value, dt760_204.RataIIITotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RataIIITot(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_204.RataIIITotColumn), dt760_204.RataIIITotColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property GiaVersata() As System.String
      Get
        Return GetFieldString(Me(dt760_204.GiaVersataColumn), dt760_204.GiaVersataColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.GiaVersataColumn), Value, dt760_204.GiaVersataColumn.ColumnName)
      End Set
    End Property

    Public Property TerrPartPoss() As System.String
      Get
        Return GetFieldString(Me(dt760_204.TerrPartPossColumn), dt760_204.TerrPartPossColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.TerrPartPossColumn), Value, dt760_204.TerrPartPossColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As System.String
      Get
        Return GetFieldString(Me(dt760_204.Sys_NumArcColumn), dt760_204.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As System.String)
        SetField(Me(dt760_204.Sys_NumArcColumn), Value, dt760_204.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The setter writes straight into the auto-incremented column. The table puts no unique
    ''' constraint on Sys_Identity, so a value set here is not checked against other rows.
    ''' </summary>
    Public Property Sys_Identity() As System.Int32
      Get
        Return GetFieldInt(Me(dt760_204.Sys_IdentityColumn), dt760_204.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me(dt760_204.Sys_IdentityColumn), Value, dt760_204.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As System.Int32
      Get
        Return GetFieldInt(Me(dt760_204.Sys_NumDicColumn), dt760_204.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As System.Int32)
        SetField(Me(dt760_204.Sys_NumDicColumn), Value, dt760_204.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
  End Class
#End Region

  ''' <summary>
  ''' The _760_204 property returns this field. InitClass and InitVars assign it, and every Clone
  ''' result gets its own value from InitVars.
  ''' </summary>
  Private dt760_204 As _760_204DataTable

  ''' <summary>
  ''' The whole schema comes from code, through InitClass.
  ''' </summary>
  Public Sub New()
    MyBase.New()

    InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

    ' With no "XmlSchema" entry, the schema is built from code by InitClass. Otherwise the schema
    ' is read from the stream, including bridator EnforceConstraints setting.
    If Not (strSchema Is Nothing) Then
      ' Only the schema is read here, into a scratch DataSet. The DataSetName and
      ' EnforceConstraints settings are then copied from it onto this instance.
      Dim ds As New DataSet()
      ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))

      ' The typed table is added only when the schema contains a "760_204" table. Otherwise
      ' InitVars later leaves dt760_204 Nothing.
      If Not (ds.Tables("760_204") Is Nothing) Then Me.Tables.Add(New _760_204DataTable(ds.Tables("760_204")))

      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      ' The order matters here. The empty typed table is added first, Merge with
      ' MissingSchemaAction.Add then creates bridator columns from the schema, and InitVars runs last,
      ' because Columns("...") cannot bind before those columns exist.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If

    ' In both branches this call runs only after the table structure is in place.
    GetSerializationData(info, context)
  End Sub

  ''' <summary>
  ''' The dataset field is bound first, then the table's column fields. The Nothing check lets this
  ''' method run on a dataset that has no "760_204" table.
  ''' </summary>
  Friend Sub InitVars()
    dt760_204 = CType(Me.Tables("760_204"), _760_204DataTable)
    If Not (dt760_204 Is Nothing) Then dt760_204.InitVars()
  End Sub

  ''' <summary>
  ''' The table's own constructor has already created and bound its columns before it is added, so
  ''' no InitVars call is needed on this path.
  ''' </summary>
  Private Sub InitClass()
    Me.DataSetName = "ds760_204"
    Me.EnforceConstraints = True

    dt760_204 = New _760_204DataTable()
    Me.Tables.Add(dt760_204)


  End Sub

  ''' <summary>
  ''' Returning False keeps the Tables and Relations properties out of designer serialization. The
  ''' table is instead rebuilt by the constructors.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function


  ''' <summary>
  ''' Types are compared exactly with Is, so a subclass of objtype does not match. The first
  ''' matching table is returned, or Nothing when there is none; passing GetType(_760_204DataTable)
  ''' returns this dataset's table.
  ''' </summary>
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim t As DataTable

    For Each t In Me.Tables
      If t.GetType Is objtype Then
        Return t
      End If
    Next
    Return Nothing
  End Function

  ''' <summary>
  ''' The property returns Nothing when a deserialized schema had no "760_204" table.
  ''' </summary>
  Public ReadOnly Property _760_204() As _760_204DataTable
    Get
      Return dt760_204
    End Get
  End Property

  Public Overrides Function Clone() As DataSet
    ' The copy needs bridator own dt760_204 field and column fields, and InitVars sets them from the
    ' copy's "760_204" table.
    Dim cln As ds760_204 = CType(MyBase.Clone, ds760_204)
    cln.InitVars()
    Return cln
  End Function

End Class
