Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Class ds760_413
  Inherits DataSetBase

  Private dt760_413 As _760_413DataTable

  Public Sub New()
    MyBase.New()
    InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
    MyBase.New()
    Dim xmlschema As String = info.GetValue("XmlSchema", GetType(String))

    If xmlschema IsNot Nothing Then
      Dim ds As New DataSet
      Dim schemaReader As New XmlTextReader(New IO.StringReader(xmlschema))
      schemaReader.DtdProcessing = DtdProcessing.Prohibit
      schemaReader.XmlResolver = Nothing
      ds.ReadXmlSchema(schemaReader)

      If ds.Tables("760_413") IsNot Nothing Then
        Me.Tables.Add(New _760_413DataTable(ds.Tables("760_413")))
      End If
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      InitVars()
    Else
      InitClass()
    End If
    Me.GetSerializationData(info, context)
  End Sub
  Friend Sub InitVars()
    Me.dt760_413 = CType(Me.Tables("760_413"), _760_413DataTable)
    If Not (dt760_413 Is Nothing) Then
      dt760_413.InitVars()
    End If
  End Sub

  Private Sub InitClass()
    Me.DataSetName = "ds760_413"
    Me.EnforceConstraints = True

    dt760_413 = New _760_413DataTable
    Me.Tables.Add(dt760_413)
  End Sub

  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  Public Overloads Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim tabella As DataTable

    For Each tabella In Me.Tables
      If tabella.GetType.Equals(objtype) Then
        Return DirectCast(tabella, DataTableBase)
      End If
    Next
    Return Nothing
  End Function

  Public ReadOnly Property _760_413() As _760_413DataTable
    Get
      Return dt760_413
    End Get
  End Property

  Public Overrides Function Clone() As System.Data.DataSet
    Dim cln_760_413 As ds760_413 = CType(MyBase.Clone(), ds760_413)
    cln_760_413.InitVars()
    Return cln_760_413
  End Function

  '' TableClass definition
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_413DataTable
    Inherits DataTableBase
    Implements System.Collections.IEnumerable
    '' declare the DataColumn variables...
    Private dcFLAG As System.Data.DataColumn
    Private dcDatVar As System.Data.DataColumn
    Private dcOraVar As System.Data.DataColumn
    Private dcFlagEdit As System.Data.DataColumn
    Private dcChiavePadreDic As System.Data.DataColumn
    Private dcChiavePadreCustom As System.Data.DataColumn
    Private dcChiaveCustom As System.Data.DataColumn
    Private dcAnno As System.Data.DataColumn
    Private dcTipo As System.Data.DataColumn
    Private dcAliquota As System.Data.DataColumn
    Private dcSpesaSostMan As System.Data.DataColumn
    Private dcSpesaSost As System.Data.DataColumn
    Private dcDetrazione As System.Data.DataColumn
    Private dcNumRata As System.Data.DataColumn
    Private dcImpRata As System.Data.DataColumn
    Private dcCalcolo As System.Data.DataColumn
    Private dcNoConvRate As System.Data.DataColumn
    Private dcSys_NumArc As System.Data.DataColumn
    Private dcSys_Identity As System.Data.DataColumn
    Private dcSys_NumDic As System.Data.DataColumn

    Friend Sub New()
      MyBase.New("760_413")
      InitClass()
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      Me.NomeDatabase = "BNSTUDIO-2023"
      Me.YearForDbUnico = "2023"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "lannodor"
    End Sub

    Friend Sub InitVars()
      Me.dcFLAG = MyBase.Columns("FLAG")
      Me.dcDatVar = MyBase.Columns("DatVar")
      Me.dcOraVar = MyBase.Columns("OraVar")
      Me.dcFlagEdit = MyBase.Columns("FlagEdit")
      Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      Me.dcAnno = MyBase.Columns("Anno")
      Me.dcTipo = MyBase.Columns("Tipo")
      Me.dcAliquota = MyBase.Columns("Aliquota")
      Me.dcSpesaSostMan = MyBase.Columns("SpesaSostMan")
      Me.dcSpesaSost = MyBase.Columns("SpesaSost")
      Me.dcDetrazione = MyBase.Columns("Detrazione")
      Me.dcNumRata = MyBase.Columns("NumRata")
      Me.dcImpRata = MyBase.Columns("ImpRata")
      Me.dcCalcolo = MyBase.Columns("Calcolo")
      Me.dcNoConvRate = MyBase.Columns("NoConvRate")
      Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
      Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    Private Sub InitClass()
      Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)
      Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)
      Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)
      Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)
      Me.dcChiavePadreDic = New System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreDic.MaxLength = 4
      Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      Me.dcChiavePadreCustom = New System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiavePadreCustom.MaxLength = 3
      Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcChiaveCustom.MaxLength = 3
      Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      Me.dcAnno = New System.Data.DataColumn("Anno", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcAnno.MaxLength = 4
      MyBase.Columns.Add(dcAnno)
      Me.dcTipo = New System.Data.DataColumn("Tipo", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcTipo)
      Me.dcAliquota = New System.Data.DataColumn("Aliquota", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAliquota)
      Me.dcSpesaSostMan = New System.Data.DataColumn("SpesaSostMan", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesaSostMan)
      Me.dcSpesaSost = New System.Data.DataColumn("SpesaSost", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSpesaSost)
      Me.dcDetrazione = New System.Data.DataColumn("Detrazione", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDetrazione)
      Me.dcNumRata = New System.Data.DataColumn("NumRata", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNumRata)
      Me.dcImpRata = New System.Data.DataColumn("ImpRata", GetType(Long), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcImpRata)
      Me.dcCalcolo = New System.Data.DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcolo)
      Me.dcNoConvRate = New System.Data.DataColumn("NoConvRate", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcNoConvRate.MaxLength = 1
      MyBase.Columns.Add(dcNoConvRate)
      Me.dcSys_NumArc = New System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_Identity.AllowDBNull = False
      Me.dcSys_Identity.AutoIncrement = True
      Me.dcSys_Identity.AutoIncrementSeed = 1
      Me.dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      Me.dcSys_NumDic = New System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
      Me.dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      Me.Constraints.Add(New System.Data.UniqueConstraint("Uqc760_413", New System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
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

    Public ReadOnly Property TipoColumn() As DataColumn
      Get
        Return dcTipo
      End Get
    End Property

    Public ReadOnly Property AliquotaColumn() As DataColumn
      Get
        Return dcAliquota
      End Get
    End Property

    Public ReadOnly Property SpesaSostManColumn() As DataColumn
      Get
        Return dcSpesaSostMan
      End Get
    End Property

    Public ReadOnly Property SpesaSostColumn() As DataColumn
      Get
        Return dcSpesaSost
      End Get
    End Property

    Public ReadOnly Property DetrazioneColumn() As DataColumn
      Get
        Return dcDetrazione
      End Get
    End Property

    Public ReadOnly Property NumRataColumn() As DataColumn
      Get
        Return dcNumRata
      End Get
    End Property

    Public ReadOnly Property ImpRataColumn() As DataColumn
      Get
        Return dcImpRata
      End Get
    End Property

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property NoConvRateColumn() As DataColumn
      Get
        Return dcNoConvRate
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

    Public ReadOnly Property Count() As Integer
      Get
        Return MyBase.Rows.Count
      End Get
    End Property

    Public Default ReadOnly Property Item(ByVal index As Integer) As _760_413Row
      Get
        Return CType(MyBase.Rows(index), _760_413Row)
      End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataTable
      Dim cln_760_413 As _760_413DataTable = CType(MyBase.Clone(), _760_413DataTable)
      cln_760_413.InitVars()
      Return cln_760_413
    End Function

    Public Function New_760_413Row() As _760_413Row
      Return CType(NewRow(), _760_413Row)
    End Function

    Public Sub Remove_760_413Row(ByVal row As _760_413Row)
      MyBase.Rows.Remove(row)
    End Sub

    Public Sub Add_760_413Row(ByVal row As _760_413Row)
      MyBase.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
      Return Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
      Return New _760_413Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_413Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_413Row
      Return CType(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_413Row)
    End Function

  End Class

  '' ROW class
  <System.Diagnostics.DebuggerStepThrough()> _
  Public Class _760_413Row
    Inherits DataRowBase

    Private dt760_413 As _760_413DataTable

    Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
      MyBase.New(rb)
      dt760_413 = CType(Me.Table, _760_413DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return GetFieldString(Me(dt760_413.FLAGColumn), dt760_413.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.FLAGColumn), Value, dt760_413.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dt760_413.DatVarColumn), dt760_413.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.DatVarColumn), Value, dt760_413.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dt760_413.OraVarColumn), dt760_413.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.OraVarColumn), Value, dt760_413.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dt760_413.FlagEditColumn), dt760_413.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.FlagEditColumn), Value, dt760_413.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreDic() As String
      Get
        Return GetFieldString(Me(dt760_413.ChiavePadreDicColumn), dt760_413.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.ChiavePadreDicColumn), Value, dt760_413.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadreCustom() As String
      Get
        Return GetFieldString(Me(dt760_413.ChiavePadreCustomColumn), dt760_413.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.ChiavePadreCustomColumn), Value, dt760_413.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dt760_413.ChiaveCustomColumn), dt760_413.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.ChiaveCustomColumn), Value, dt760_413.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property Anno() As String
      Get
        Return GetFieldString(Me(dt760_413.AnnoColumn), dt760_413.AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.AnnoColumn), Value, dt760_413.AnnoColumn.ColumnName)
      End Set
    End Property

    Public Property Tipo() As Short
      Get
        Return GetFieldShort(Me(dt760_413.TipoColumn), dt760_413.TipoColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not "0|1|2|3|4|5".Contains(Value.ToString) Then
          Dim strMessage As String = System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Tipo della tabella 760_413", Value.ToString)
          MsgBox(strMessage)
        Else
          SetField(Me(dt760_413.TipoColumn), Value, dt760_413.TipoColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Aliquota() As Short
      Get
        Return GetFieldShort(Me(dt760_413.AliquotaColumn), dt760_413.AliquotaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not "0|1|2|3".Contains(Value.ToString) Then
          Dim strMessage As String = System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Aliquota della tabella 760_413", Value.ToString)
          MsgBox(strMessage)
        Else
          SetField(Me(dt760_413.AliquotaColumn), Value, dt760_413.AliquotaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property SpesaSostMan() As Long
      Get
        Return GetFieldlong(Me(dt760_413.SpesaSostManColumn), dt760_413.SpesaSostManColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_413.SpesaSostManColumn), Value, dt760_413.SpesaSostManColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpesaSostMan(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_413.SpesaSostManColumn), dt760_413.SpesaSostManColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property SpesaSost() As Long
      Get
        Return GetFieldlong(Me(dt760_413.SpesaSostColumn), dt760_413.SpesaSostColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_413.SpesaSostColumn), Value, dt760_413.SpesaSostColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SpesaSost(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_413.SpesaSostColumn), dt760_413.SpesaSostColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Detrazione() As Long
      Get
        Return GetFieldlong(Me(dt760_413.DetrazioneColumn), dt760_413.DetrazioneColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_413.DetrazioneColumn), Value, dt760_413.DetrazioneColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Detrazione(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_413.DetrazioneColumn), dt760_413.DetrazioneColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property NumRata() As Short
      Get
        Return GetFieldShort(Me(dt760_413.NumRataColumn), dt760_413.NumRataColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_413.NumRataColumn), Value, dt760_413.NumRataColumn.ColumnName)
      End Set
    End Property

    Public Property ImpRata() As Long
      Get
        Return GetFieldlong(Me(dt760_413.ImpRataColumn), dt760_413.ImpRataColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_413.ImpRataColumn), Value, dt760_413.ImpRataColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property ImpRata(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_413.ImpRataColumn), dt760_413.ImpRataColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Calcolo() As Short
      Get
        Return GetFieldShort(Me(dt760_413.CalcoloColumn), dt760_413.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If Not "0|1".Contains(Value.ToString) Then
          Dim strMessage As String = System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_413", Value.ToString)
          MsgBox(strMessage)
        Else
          SetField(Me(dt760_413.CalcoloColumn), Value, dt760_413.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property NoConvRate() As String
      Get
        Return GetFieldString(Me(dt760_413.NoConvRateColumn), dt760_413.NoConvRateColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.NoConvRateColumn), Value, dt760_413.NoConvRateColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dt760_413.Sys_NumArcColumn), dt760_413.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_413.Sys_NumArcColumn), Value, dt760_413.Sys_NumArcColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_Identity() As Integer
      Get
        Return GetFieldInt(Me(dt760_413.Sys_IdentityColumn), dt760_413.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_413.Sys_IdentityColumn), Value, dt760_413.Sys_IdentityColumn.ColumnName)
      End Set
    End Property

    Public Property Sys_NumDic() As Integer
      Get
        Return GetFieldInt(Me(dt760_413.Sys_NumDicColumn), dt760_413.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        SetField(Me(dt760_413.Sys_NumDicColumn), Value, dt760_413.Sys_NumDicColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
