Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase

    Partial Public Class _760_032DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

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
                Return dcImpSos22_RQ61_3
            End Get
        End Property


        Public ReadOnly Property ImpSos22_RQ61_2Column() As DataColumn
            Get
                Return dcImpSos22_RQ61_2
            End Get
        End Property


        Public ReadOnly Property ImpSos22_Q92_2_SupColumn() As DataColumn
            Get
                Return dcImpSos22_Q92_2_Sup
            End Get
        End Property


        Public ReadOnly Property ImpSos22_Q92_2_InfColumn() As DataColumn
            Get
                Return dcImpSos22_Q92_2_Inf
            End Get
        End Property


        Public ReadOnly Property ImpSos22_Q100_2Column() As DataColumn
            Get
                Return dcImpSos22_Q100_2
            End Get
        End Property


        Public ReadOnly Property ImpSos22_Q110_2Column() As DataColumn
            Get
                Return dcImpSos22_Q110_2
            End Get
        End Property


        Public ReadOnly Property ImpSos22_MII_2_NovColumn() As DataColumn
            Get
                Return dcImpSos22_MII_2_Nov
            End Get
        End Property


        Public ReadOnly Property RT105IIRata_22_NovColumn() As DataColumn
            Get
                Return dcRT105IIRata_22_Nov
            End Get
        End Property


        Public ReadOnly Property TR3IIRataTot_22Column() As DataColumn
            Get
                Return dcTR3IIRataTot_22
            End Get
        End Property


        Public ReadOnly Property TR3IIRataTot_Com_22Column() As DataColumn
            Get
                Return dcTR3IIRataTot_Com_22
            End Get
        End Property


        Public ReadOnly Property TR3IIRataTot_Ban_22Column() As DataColumn
            Get
                Return dcTR3IIRataTot_Ban_22
            End Get
        End Property


        Public ReadOnly Property TR3IIRataTot_Add_22Column() As DataColumn
            Get
                Return dcTR3IIRataTot_Add_22
            End Get
        End Property


        Public ReadOnly Property TR3IIRataTot_Soc_22Column() As DataColumn
            Get
                Return dcTR3IIRataTot_Soc_22
            End Get
        End Property


        Public ReadOnly Property ImpSos22_MII_3_NovColumn() As DataColumn
            Get
                Return dcImpSos22_MII_3_Nov
            End Get
        End Property


        Public ReadOnly Property RT105IIIRata_22_NovColumn() As DataColumn
            Get
                Return dcRT105IIIRata_22_Nov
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

        Public ReadOnly Property ImpSos22_Q19_2_RidColumn() As DataColumn
            Get
                Return dcImpSos22_Q19_2_Rid
            End Get
        End Property

        Public ReadOnly Property DirIncrementatoColumn() As DataColumn
            Get
                Return dcDirIncrementato
            End Get
        End Property

        Public ReadOnly Property FlagIncrementoColumn() As DataColumn
            Get
                Return dcFlagIncremento
            End Get
        End Property

        Public ReadOnly Property IncrementoColumn() As DataColumn
            Get
                Return dcIncremento
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q96Column() As DataColumn
            Get
                Return dcImpSost23_Q96
            End Get
        End Property

        Public ReadOnly Property ImpSost23_Q97Column() As DataColumn
            Get
                Return dcImpSost23_Q97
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


        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_032Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_032Row)
        End Function


        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_032Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _760_032Row)
        End Function

    End Class

    '******************************************
    ' TabelleRow
    '******************************************
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_032Row
        Inherits DataRowBase

        Private dt760_032 As _760_032DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dt760_032 = CType(Me.Table, _760_032DataTable)
        End Sub


        Public Property FLAG() As String
            Get
                Dim cell As Object = Me(dt760_032.FLAGColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.FLAGColumn.ColumnName)
                Me(dt760_032.FLAGColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.FLAGColumn)
                SetField(cell, Value, dt760_032.FLAGColumn.ColumnName)
                Me(dt760_032.FLAGColumn) = cell
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Dim cell As Object = Me(dt760_032.DatVarColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.DatVarColumn.ColumnName)
                Me(dt760_032.DatVarColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.DatVarColumn)
                SetField(cell, Value, dt760_032.DatVarColumn.ColumnName)
                Me(dt760_032.DatVarColumn) = cell
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim cell As Object = Me(dt760_032.OraVarColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.OraVarColumn.ColumnName)
                Me(dt760_032.OraVarColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.OraVarColumn)
                SetField(cell, Value, dt760_032.OraVarColumn.ColumnName)
                Me(dt760_032.OraVarColumn) = cell
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim cell As Object = Me(dt760_032.FlagEditColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.FlagEditColumn.ColumnName)
                Me(dt760_032.FlagEditColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.FlagEditColumn)
                SetField(cell, Value, dt760_032.FlagEditColumn.ColumnName)
                Me(dt760_032.FlagEditColumn) = cell
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Dim cell As Object = Me(dt760_032.ChiavePadreColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.ChiavePadreColumn.ColumnName)
                Me(dt760_032.ChiavePadreColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.ChiavePadreColumn)
                SetField(cell, Value, dt760_032.ChiavePadreColumn.ColumnName)
                Me(dt760_032.ChiavePadreColumn) = cell
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Dim cell As Object = Me(dt760_032.ChiaveCustomColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.ChiaveCustomColumn.ColumnName)
                Me(dt760_032.ChiaveCustomColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.ChiaveCustomColumn)
                SetField(cell, Value, dt760_032.ChiaveCustomColumn.ColumnName)
                Me(dt760_032.ChiaveCustomColumn) = cell
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Dim cell As Object = Me(dt760_032.ForzaDatiColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.ForzaDatiColumn.ColumnName)
                Me(dt760_032.ForzaDatiColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.ForzaDatiColumn)
                SetField(cell, Value, dt760_032.ForzaDatiColumn.ColumnName)
                Me(dt760_032.ForzaDatiColumn) = cell
            End Set
        End Property

        Public Property Calc_X() As Int16
            Get
                Dim cell As Object = Me(dt760_032.Calc_XColumn)
                Dim ret As Int16 = GetFieldShort(cell, dt760_032.Calc_XColumn.ColumnName)
                Me(dt760_032.Calc_XColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Int16)
                If Not "0|1".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_X della tabella 760_032", Value.ToString))
                    Return
                End If

                Dim cell As Object = Me(dt760_032.Calc_XColumn)
                SetField(cell, Value, dt760_032.Calc_XColumn.ColumnName)
                Me(dt760_032.Calc_XColumn) = cell
            End Set
        End Property

        Public Property PerIniAlt() As String
            Get
                Dim cell As Object = Me(dt760_032.PerIniAltColumn)
                Dim ret As String = GetFieldString(cell, dt760_032.PerIniAltColumn.ColumnName)
                Me(dt760_032.PerIniAltColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As String)
                Dim cell As Object = Me(dt760_032.PerIniAltColumn)
                SetField(cell, Value, dt760_032.PerIniAltColumn.ColumnName)
                Me(dt760_032.PerIniAltColumn) = cell
            End Set
        End Property

        Public Property Irpeg_Deb() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_DebColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_DebColumn.ColumnName, False)
                Me(dt760_032.Irpeg_DebColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_DebColumn)
                SetField(cell, Value, dt760_032.Irpeg_DebColumn.ColumnName)
                Me(dt760_032.Irpeg_DebColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_DebColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_DebColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_DebColumn) = cell
                Return ret
            End Get
        End Property

        Public Property Irpeg_DaZFU() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_DaZFUColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_DaZFUColumn.ColumnName, False)
                Me(dt760_032.Irpeg_DaZFUColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_DaZFUColumn)
                SetField(cell, Value, dt760_032.Irpeg_DaZFUColumn.ColumnName)
                Me(dt760_032.Irpeg_DaZFUColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_DaZFU(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_DaZFUColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_DaZFUColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_DaZFUColumn) = cell
                Return ret
            End Get
        End Property

        Public Property Irpeg_AltreEcc() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_AltreEccColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_AltreEccColumn.ColumnName, False)
                Me(dt760_032.Irpeg_AltreEccColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_AltreEccColumn)
                SetField(cell, Value, dt760_032.Irpeg_AltreEccColumn.ColumnName)
                Me(dt760_032.Irpeg_AltreEccColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_AltreEcc(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_AltreEccColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_AltreEccColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_AltreEccColumn) = cell
                Return ret
            End Get
        End Property

        Public Property Irpeg_Cred() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_CredColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_CredColumn.ColumnName, False)
                Me(dt760_032.Irpeg_CredColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_CredColumn)
                SetField(cell, Value, dt760_032.Irpeg_CredColumn.ColumnName)
                Me(dt760_032.Irpeg_CredColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_CredColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_CredColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_CredColumn) = cell
                Return ret
            End Get
        End Property


        Public Property Irpeg_Rimb() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_RimbColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_RimbColumn.ColumnName, False)
                Me(dt760_032.Irpeg_RimbColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_RimbColumn)
                SetField(cell, Value, dt760_032.Irpeg_RimbColumn.ColumnName)
                Me(dt760_032.Irpeg_RimbColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_RimbColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_RimbColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_RimbColumn) = cell
                Return ret
            End Get
        End Property

        Public Property Irpeg_Comp() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_CompColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_CompColumn.ColumnName, False)
                Me(dt760_032.Irpeg_CompColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_CompColumn)
                SetField(cell, Value, dt760_032.Irpeg_CompColumn.ColumnName)
                Me(dt760_032.Irpeg_CompColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_CompColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_CompColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_CompColumn) = cell
                Return ret
            End Get
        End Property


        Public Property Irpeg_Ecc() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_EccColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_EccColumn.ColumnName, False)
                Me(dt760_032.Irpeg_EccColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_EccColumn)
                SetField(cell, Value, dt760_032.Irpeg_EccColumn.ColumnName)
                Me(dt760_032.Irpeg_EccColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_EccColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_EccColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_EccColumn) = cell
                Return ret
            End Get
        End Property


        Public Property Irpeg_CredTra() As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_CredTraColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_CredTraColumn.ColumnName, False)
                Me(dt760_032.Irpeg_CredTraColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.Irpeg_CredTraColumn)
                SetField(cell, Value, dt760_032.Irpeg_CredTraColumn.ColumnName)
                Me(dt760_032.Irpeg_CredTraColumn) = cell
            End Set
        End Property

        Public ReadOnly Property Irpeg_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.Irpeg_CredTraColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.Irpeg_CredTraColumn.ColumnName, bolNegative)
                Me(dt760_032.Irpeg_CredTraColumn) = cell
                Return ret
            End Get
        End Property

        Public Property K_Deb() As Long
            Get
                Dim cell As Object = Me(dt760_032.K_DebColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.K_DebColumn.ColumnName, False)
                Me(dt760_032.K_DebColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.K_DebColumn)
                SetField(cell, Value, dt760_032.K_DebColumn.ColumnName)
                Me(dt760_032.K_DebColumn) = cell
            End Set
        End Property

        Public ReadOnly Property K_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.K_DebColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.K_DebColumn.ColumnName, bolNegative)
                Me(dt760_032.K_DebColumn) = cell
                Return ret
            End Get
        End Property

        Public Property K_Cred() As Long
            Get
                Dim cell As Object = Me(dt760_032.K_CredColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.K_CredColumn.ColumnName, False)
                Me(dt760_032.K_CredColumn) = cell
                Return ret
            End Get
            Set(ByVal Value As Long)
                Dim cell As Object = Me(dt760_032.K_CredColumn)
                SetField(cell, Value, dt760_032.K_CredColumn.ColumnName)
                Me(dt760_032.K_CredColumn) = cell
            End Set
        End Property

        Public ReadOnly Property K_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Dim cell As Object = Me(dt760_032.K_CredColumn)
                Dim ret As Long = GetFieldlong(cell, dt760_032.K_CredColumn.ColumnName, bolNegative)
                Me(dt760_032.K_CredColumn) = cell
                Return ret
            End Get
        End Property

    End Class

End Class
