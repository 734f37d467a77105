Option Explicit On
Imports System
Imports System.Data
Imports System.Collections

Partial Public Class ds760_Obbligatori
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_032DataTable
    Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
    Implements IEnumerable


    Private dcImpSos22_RQ61_3 As DataColumn
    Private dcImpSos22_RQ61_2 As DataColumn
    Private dcImpSos22_Q92_2_Sup As DataColumn
    Private dcImpSos22_Q92_2_Inf As DataColumn
    Private dcImpSos22_Q100_2 As DataColumn
    Private dcImpSos22_Q110_2 As DataColumn
    Private dcImpSos22_MII_2_Nov As DataColumn
    Private dcRT105IIRata_22_Nov As DataColumn
    Private dcTR3IIRataTot_22 As DataColumn
    Private dcTR3IIRataTot_Com_22 As DataColumn
    Private dcTR3IIRataTot_Ban_22 As DataColumn
    Private dcTR3IIRataTot_Add_22 As DataColumn
    Private dcTR3IIRataTot_Soc_22 As DataColumn
    Private dcImpSos22_MII_3_Nov As DataColumn
    Private dcRT105IIIRata_22_Nov As DataColumn
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
    Private dcImpSos22_Q19_2_Rid As DataColumn
    Private dcDirIncrementato As DataColumn
    Private dcFlagIncremento As DataColumn
    Private dcIncremento As DataColumn
    Private dcImpSost23_Q96 As DataColumn
    Private dcImpSost23_Q97 As DataColumn

    Public ReadOnly Property ImpSos22_RQ61_3Column() As DataColumn
      Get
        Return Me.dcImpSos22_RQ61_3
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_RQ61_2Column() As DataColumn
      Get
        Return Me.dcImpSos22_RQ61_2
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_Q92_2_SupColumn() As DataColumn
      Get
        Return Me.dcImpSos22_Q92_2_Sup
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_Q92_2_InfColumn() As DataColumn
      Get
        Return Me.dcImpSos22_Q92_2_Inf
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_Q100_2Column() As DataColumn
      Get
        Return Me.dcImpSos22_Q100_2
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_Q110_2Column() As DataColumn
      Get
        Return Me.dcImpSos22_Q110_2
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_MII_2_NovColumn() As DataColumn
      Get
        Return Me.dcImpSos22_MII_2_Nov
       
      End Get
    End Property

    Public ReadOnly Property RT105IIRata_22_NovColumn() As DataColumn
      Get
        Return Me.dcRT105IIRata_22_Nov
       
      End Get
    End Property

    Public ReadOnly Property TR3IIRataTot_22Column() As DataColumn
      Get
        Return Me.dcTR3IIRataTot_22
       
      End Get
    End Property

    Public ReadOnly Property TR3IIRataTot_Com_22Column() As DataColumn
      Get
        Return Me.dcTR3IIRataTot_Com_22
       
      End Get
    End Property

    Public ReadOnly Property TR3IIRataTot_Ban_22Column() As DataColumn
      Get
        Return Me.dcTR3IIRataTot_Ban_22
       
      End Get
    End Property

    Public ReadOnly Property TR3IIRataTot_Add_22Column() As DataColumn
      Get
        Return Me.dcTR3IIRataTot_Add_22
       
      End Get
    End Property

    Public ReadOnly Property TR3IIRataTot_Soc_22Column() As DataColumn
      Get
        Return Me.dcTR3IIRataTot_Soc_22
       
      End Get
    End Property

    Public ReadOnly Property ImpSos22_MII_3_NovColumn() As DataColumn
      Get
        Return Me.dcImpSos22_MII_3_Nov
       
      End Get
    End Property

    Public ReadOnly Property RT105IIIRata_22_NovColumn() As DataColumn
      Get
        Return Me.dcRT105IIIRata_22_Nov
       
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

    Public ReadOnly Property ImpSos22_Q19_2_RidColumn() As DataColumn
      Get
        Return Me.dcImpSos22_Q19_2_Rid
       
      End Get
    End Property

    Public ReadOnly Property DirIncrementatoColumn() As DataColumn
      Get
        Return Me.dcDirIncrementato
       
      End Get
    End Property

    Public ReadOnly Property FlagIncrementoColumn() As DataColumn
      Get
        Return Me.dcFlagIncremento
       
      End Get
    End Property

    Public ReadOnly Property IncrementoColumn() As DataColumn
      Get
        Return Me.dcIncremento
       
      End Get
    End Property

    Public ReadOnly Property ImpSost23_Q96Column() As DataColumn
      Get
        Return Me.dcImpSost23_Q96
       
      End Get
    End Property

    Public ReadOnly Property ImpSost23_Q97Column() As DataColumn
      Get
        Return Me.dcImpSost23_Q97
       
      End Get
    End Property

    Public ReadOnly Property Count() As Integer
      Get
        Return Me.Rows.Count
      End Get
    End Property

    Default Public ReadOnly Property Item(ByVal index As Integer) As _760_032Row
      Get
        Return CType(Me.Rows(index), _760_032Row)
      End Get
    End Property

    Public Overrides Function Clone() As DataTable
      Dim cln As _760_032DataTable = CType(MyBase.Clone(), _760_032DataTable)
      cln.InitVars()
      Return cln
    End Function

    Public Function New_760_032Row() As _760_032Row
      Return CType(Me.NewRow(), _760_032Row)
    End Function

    Public Sub Remove_760_032Row(ByVal row As _760_032Row)
      Me.Rows.Remove(row)
    End Sub

    Public Sub Add_760_032Row(ByVal row As _760_032Row)
      Me.Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
        Return Me.Rows.GetEnumerator()
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder as DataRowBuilder)As DataRow
      Return New _760_032Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      Return GetType(_760_032Row)
    End Function

    Public Function FindByKey(ByVal ChiavePadre AS String, ByVal ChiaveCustom AS String, ByVal Sys_NumArc AS String) As _760_032Row
      Return CType(Me.Rows.Find(New Object(2) {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_032Row)
    End Function

  End Class

  <System.Diagnostics.DebuggerStepThrough()> _
  Partial Public Class _760_032Row
		Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    Private dt760_032 As _760_032DataTable

    Friend Sub New(ByVal rb as DataRowBuilder)
      MyBase.New(rb)
      dt760_032 = CType(Me.Table, _760_032DataTable)
    End Sub

    Public Property FLAG() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.FLAGColumn), dt760_032.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.FLAGColumn), value, dt760_032.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.DatVarColumn), dt760_032.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.DatVarColumn), value, dt760_032.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.OraVarColumn), dt760_032.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.OraVarColumn), value, dt760_032.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.FlagEditColumn), dt760_032.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.FlagEditColumn), value, dt760_032.FlagEditColumn.ColumnName)
      End Set
    End Property

    Public Property ChiavePadre() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.ChiavePadreColumn), dt760_032.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.ChiavePadreColumn), value, dt760_032.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.ChiaveCustomColumn), dt760_032.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.ChiaveCustomColumn), value, dt760_032.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ForzaDati() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.ForzaDatiColumn), dt760_032.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.ForzaDatiColumn), value, dt760_032.ForzaDatiColumn.ColumnName)
      End Set
    End Property

    Public Property Calc_X() As Short
      Get
        Return Me.GetFieldShort(Me(dt760_032.Calc_XColumn), dt760_032.Calc_XColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        If Not "0|1".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_X della tabella 760_032", value.ToString))
          Exit Property
        End If
        Me.SetField(Me(dt760_032.Calc_XColumn), value, dt760_032.Calc_XColumn.ColumnName)
      End Set
    End Property

    Public Property PerIniAlt() As String
      Get
        Return Me.GetFieldString(Me(dt760_032.PerIniAltColumn), dt760_032.PerIniAltColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dt760_032.PerIniAltColumn), value, dt760_032.PerIniAltColumn.ColumnName)
      End Set
    End Property

    Public Property Irpeg_Deb() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_DebColumn), dt760_032.Irpeg_DebColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_DebColumn), value, dt760_032.Irpeg_DebColumn.ColumnName)
      End Set
    End Property
      
    Public ReadOnly Property Irpeg_Deb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_DebColumn), dt760_032.Irpeg_DebColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_DaZFU() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_DaZFUColumn), dt760_032.Irpeg_DaZFUColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_DaZFUColumn), value, dt760_032.Irpeg_DaZFUColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_DaZFU(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_DaZFUColumn), dt760_032.Irpeg_DaZFUColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_AltreEcc() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_AltreEccColumn), dt760_032.Irpeg_AltreEccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_AltreEccColumn), value, dt760_032.Irpeg_AltreEccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_AltreEcc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_AltreEccColumn), dt760_032.Irpeg_AltreEccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_Cred() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_CredColumn), dt760_032.Irpeg_CredColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_CredColumn), value, dt760_032.Irpeg_CredColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_Cred(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_CredColumn), dt760_032.Irpeg_CredColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_Rimb() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_RimbColumn), dt760_032.Irpeg_RimbColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_RimbColumn), value, dt760_032.Irpeg_RimbColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_Rimb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_RimbColumn), dt760_032.Irpeg_RimbColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_Comp() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_CompColumn), dt760_032.Irpeg_CompColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_CompColumn), value, dt760_032.Irpeg_CompColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_CompColumn), dt760_032.Irpeg_CompColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_Ecc() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_EccColumn), dt760_032.Irpeg_EccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_EccColumn), value, dt760_032.Irpeg_EccColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_EccColumn), dt760_032.Irpeg_EccColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Irpeg_CredTra() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_CredTraColumn), dt760_032.Irpeg_CredTraColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.Irpeg_CredTraColumn), value, dt760_032.Irpeg_CredTraColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Irpeg_CredTra(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.Irpeg_CredTraColumn), dt760_032.Irpeg_CredTraColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property K_Deb() As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.K_DebColumn), dt760_032.K_DebColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(dt760_032.K_DebColumn), value, dt760_032.K_DebColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property K_Deb(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(dt760_032.K_DebColumn), dt760_032.K_DebColumn.ColumnName, bolNegative)
      End Get
    End Property


  End Class



End Class
