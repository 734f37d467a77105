Imports System.Runtime.Serialization
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class ds760_177
Inherits DataSetBase

#Region " Class Member Declarations "
  Private dt760_177 As _760_177DataTable
#End Region 'Class Member Declarations

#Region " Costruttori "
  Public Sub New()
    Call InitClass()
  End Sub

  Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

    Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

    If Not strSchema Is Nothing Then

      Dim ds As DataSet = New DataSet
      ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

      If Not ds.Tables("760_177") Is Nothing Then
        Me.Tables.Add(New _760_177DataTable(ds.Tables("760_177")))
      End If
      Me.DataSetName = ds.DataSetName

      Me.EnforceConstraints = ds.EnforceConstraints
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      Call InitVars()
    Else
      Call InitClass()
    End If
    Call GetSerializationData(info, context)
  End Sub
#End Region 'Costruttori

#Region " Dichiarazione Variabili & Procedure "
  Friend Sub InitVars()
    dt760_177 = CType(Me.Tables("760_177"), _760_177DataTable)
    If Not dt760_177 Is Nothing Then
      dt760_177.InitVars()
    End If
  End Sub
#End Region 'Dichiarazione Variabili & Procedure

#Region " Private "
  Private Sub InitClass()
    DataSetName = "ds760_177"
    EnforceConstraints = True
    ' Istanzio le DataTable
    dt760_177 = New _760_177DataTable
    Me.Tables.Add(dt760_177)
  End Sub
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function 'ShouldSerializeTables
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function 'ShouldSerializeRelations
#End Region 'Private

#Region " Interfaccia pubblica "
  Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
    Dim dt As DataTable
    For Each dt In Me.Tables()
      If dt.GetType.Equals(objtype) Then
        Return dt
      End If
    Next
    Return Nothing
  End Function 'GetTabellaByType 
  Public ReadOnly Property _760_177() As _760_177DataTable
    Get
      Return dt760_177
    End Get
  End Property 'Tabella: DbPainter - 760_177
  Public Overrides Function Clone() As DataSet
    Dim cln As ds760_177
    cln = CType(MyBase.Clone, ds760_177)
    Call cln.InitVars()
    Return cln
  End Function
#End Region 'Interfaccia pubblica

#Region " Nested DataTable definition "

#Region " _760_177 "
  <DebuggerStepThrough()> _
  Public Class _760_177DataTable
    Inherits DataTableBase
    Implements IEnumerable

#Region " Class Member Declarations "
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
#End Region 'Class Member Declarations

#Region " Costruttori "
    Friend Sub New()
      MyBase.New("760_177")
      Call InitClass()
      '<TableMappings() here>
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
      '</TableMappings() here>
    End Sub 'New
    Friend Sub New(ByVal table As DataTable)
      MyBase.New(table.TableName)
      '<TableMappings() here>
      NomeDatabase = "BNSTUDIO-2023"
      YearForDbUnico = "2023"
      Schema = ""
      OrdineAggiornamento = 0
      ProgramNs = "lannodor"
      '</TableMappings() here>
    End Sub 'New
#End Region 'Costruttori

#Region " Dichiarazione Variabili & Procedure "
    Friend Sub InitVars()
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
      dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcAnno = MyBase.Columns("Anno")
      dcCodEst = MyBase.Columns("CodEst")
      dcNazionale = MyBase.Columns("Nazionale")
      dcEstera = MyBase.Columns("Estera")
      dcArt168ter = MyBase.Columns("Art168ter")
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")

    End Sub
    Private Sub InitClass()
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
      dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreDic.MaxLength = 4
      dcChiavePadreDic.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreDic)
      dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadreCustom.MaxLength = 3
      dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadreCustom)
      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiaveCustom.MaxLength = 3
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcolo)
      dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcAnno.MaxLength = 4
      MyBase.Columns.Add(dcAnno)
      dcCodEst = New DataColumn("CodEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcCodEst.MaxLength = 3
      MyBase.Columns.Add(dcCodEst)
      dcNazionale = New DataColumn("Nazionale", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNazionale)
      dcEstera = New DataColumn("Estera", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcEstera)
      dcArt168ter = New DataColumn("Art168ter", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcArt168ter.MaxLength = 1
      MyBase.Columns.Add(dcArt168ter)
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)
      Me.Constraints.Add(New UniqueConstraint("Uqc760_177", New DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
    End Sub 'InitClass
#End Region 'Dichiarazione Variabili & Procedure

#Region " Proprietà "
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
#End Region 'Proprietà

#Region " Pubblic Methods "
    Public ReadOnly Property Count() As Int32
      Get
        Return Rows.Count
      End Get
    End Property
    Default Public ReadOnly Property Item(ByVal index As Int32) As _760_177Row
      Get
        Return DirectCast(Rows(index), _760_177Row)
      End Get
    End Property
    Public Overrides Function Clone() As DataTable
      Dim cln As _760_177DataTable
      cln = CType(MyBase.Clone, _760_177DataTable)
      cln.InitVars()
      Return cln
    End Function
    Public Function New_760_177Row() As _760_177Row
      Return DirectCast(NewRow, _760_177Row)
    End Function
    Public Sub Remove_760_177Row(ByVal row As _760_177Row)
      Rows.Remove(row)
    End Sub
    Public Sub Add_760_177Row(ByVal row As _760_177Row)
      Rows.Add(row)
    End Sub
    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
      Return Me.Rows.GetEnumerator
    End Function
    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      Return New _760_177Row(builder)
    End Function
    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_177Row)
    End Function
    Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _760_177Row
      Return DirectCast(Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_177Row)
    End Function

#End Region 'Pubblic Methods

  End Class 'DataTable _760_177

#End Region 'Nested _760_177

#Region " Nested DataRow definition "

  <DebuggerStepThrough()> _
  Public Class _760_177Row
    Inherits DataRowBase

#Region " Class Member Declarations "
    Private dt760_177 As _760_177DataTable
#End Region 'Class Member Declarations

#Region " Costruttori "
    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      dt760_177 = CType(Me.Table, _760_177DataTable)
    End Sub 'New
#End Region 'Costruttori

#Region " Proprietà "
    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.FLAGColumn), dt760_177.FLAGColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.FLAGColumn), Value, dt760_177.FLAGColumn.ColumnName)
      End Set
    End Property
    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.DatVarColumn), dt760_177.DatVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.DatVarColumn), Value, dt760_177.DatVarColumn.ColumnName)
      End Set
    End Property
    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.OraVarColumn), dt760_177.OraVarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.OraVarColumn), Value, dt760_177.OraVarColumn.ColumnName)
      End Set
    End Property
    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.FlagEditColumn), dt760_177.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.FlagEditColumn), Value, dt760_177.FlagEditColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreDic() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.ChiavePadreDicColumn), dt760_177.ChiavePadreDicColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.ChiavePadreDicColumn), Value, dt760_177.ChiavePadreDicColumn.ColumnName)
      End Set
    End Property
    Public Property ChiavePadreCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.ChiavePadreCustomColumn), dt760_177.ChiavePadreCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.ChiavePadreCustomColumn), Value, dt760_177.ChiavePadreCustomColumn.ColumnName)
      End Set
    End Property
    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.ChiaveCustomColumn), dt760_177.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.ChiaveCustomColumn), Value, dt760_177.ChiaveCustomColumn.ColumnName)
      End Set
    End Property
    Public Property Calcolo() As Short
      Get
        Return Me.GetFieldShort(Me(dt760_177.CalcoloColumn), dt760_177.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Call Me.SetField(Me(dt760_177.CalcoloColumn), Value, dt760_177.CalcoloColumn.ColumnName)
      End Set
    End Property
    Public Property Anno() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.AnnoColumn), dt760_177.AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.AnnoColumn), Value, dt760_177.AnnoColumn.ColumnName)
      End Set
    End Property
    Public Property CodEst() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.CodEstColumn), dt760_177.CodEstColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.CodEstColumn), Value, dt760_177.CodEstColumn.ColumnName)
      End Set
    End Property
    Public Property Nazionale() As Int64
      Get
        Return Me.GetFieldlong(Me(dt760_177.NazionaleColumn), dt760_177.NazionaleColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Call Me.SetField(Me(dt760_177.NazionaleColumn), Value, dt760_177.NazionaleColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Nazionale(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dt760_177.NazionaleColumn), dt760_177.NazionaleColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Estera() As Int64
      Get
        Return Me.GetFieldlong(Me(dt760_177.EsteraColumn), dt760_177.EsteraColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Int64)
        Call Me.SetField(Me(dt760_177.EsteraColumn), Value, dt760_177.EsteraColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Estera(ByVal bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dt760_177.EsteraColumn), dt760_177.EsteraColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Art168ter() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.Art168terColumn), dt760_177.Art168terColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.Art168terColumn), Value, dt760_177.Art168terColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me(dt760_177.Sys_NumArcColumn), dt760_177.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Call Me.SetField(Me(dt760_177.Sys_NumArcColumn), Value, dt760_177.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_Identity() As Int32
      Get
        Return Me.GetFieldInt(Me(dt760_177.Sys_IdentityColumn), dt760_177.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        Call Me.SetField(Me(dt760_177.Sys_IdentityColumn), Value, dt760_177.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumDic() As Int32
      Get
        Return Me.GetFieldInt(Me(dt760_177.Sys_NumDicColumn), dt760_177.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal Value As Int32)
        Call Me.SetField(Me(dt760_177.Sys_NumDicColumn), Value, dt760_177.Sys_NumDicColumn.ColumnName)
      End Set
    End Property
#End Region 'Proprietà

  End Class 'DataRow _760_177Row

#End Region 'Nested _760_177Row

#End Region 'Nested DataTable definition

End Class 'Dataset ds760_177
