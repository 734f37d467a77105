Option Strict Off
Option Explicit On

Partial Public Class ds760_138
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class _760_138DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property S502TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502TotSpesa
            End Get
        End Property

        Public ReadOnly Property S502SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502SpesaMan
            End Get
        End Property

        Public ReadOnly Property S502PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502Perc
            End Get
        End Property

        Public ReadOnly Property S502DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502Detraz
            End Get
        End Property

        Public ReadOnly Property S502RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502RateAnn
            End Get
        End Property

        Public ReadOnly Property S502RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502RataN
            End Get
        End Property

        Public ReadOnly Property S502ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502ImpRata
            End Get
        End Property

        Public ReadOnly Property S503AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503Anno
            End Get
        End Property

        Public ReadOnly Property S503PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503Periodo
            End Get
        End Property

        Public ReadOnly Property S503TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503TotSpesa
            End Get
        End Property

        Public ReadOnly Property S503SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503SpesaMan
            End Get
        End Property

        Public ReadOnly Property S503PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503Perc
            End Get
        End Property

        Public ReadOnly Property S503DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503Detraz
            End Get
        End Property

        Public ReadOnly Property S503RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503RateAnn
            End Get
        End Property

        Public ReadOnly Property S503RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503RataN
            End Get
        End Property

        Public ReadOnly Property S503ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503ImpRata
            End Get
        End Property

        Public ReadOnly Property S504AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Anno
            End Get
        End Property

        Public ReadOnly Property S504PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Periodo
            End Get
        End Property

        Public ReadOnly Property S504TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504TotSpesa
            End Get
        End Property

        Public ReadOnly Property S504SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504SpesaMan
            End Get
        End Property

        Public ReadOnly Property S504PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Perc
            End Get
        End Property

        Public ReadOnly Property S504DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504Detraz
            End Get
        End Property

        Public ReadOnly Property S504RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504RateAnn
            End Get
        End Property

        Public ReadOnly Property S504RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504RataN
            End Get
        End Property

        Public ReadOnly Property S504ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504ImpRata
            End Get
        End Property

        Public ReadOnly Property S505AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Anno
            End Get
        End Property

        Public ReadOnly Property S505PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Periodo
            End Get
        End Property

        Public ReadOnly Property S505TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505TotSpesa
            End Get
        End Property

        Public ReadOnly Property S505SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505SpesaMan
            End Get
        End Property

        Public ReadOnly Property S505PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Perc
            End Get
        End Property

        Public ReadOnly Property S505DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505Detraz
            End Get
        End Property

        Public ReadOnly Property S505RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505RateAnn
            End Get
        End Property

        Public ReadOnly Property S505RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505RataN
            End Get
        End Property

        Public ReadOnly Property S505ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505ImpRata
            End Get
        End Property

        Public ReadOnly Property S506AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Anno
            End Get
        End Property

        Public ReadOnly Property S506PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Periodo
            End Get
        End Property

        Public ReadOnly Property S506TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506TotSpesa
            End Get
        End Property

        Public ReadOnly Property S506SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506SpesaMan
            End Get
        End Property

        Public ReadOnly Property S506PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Perc
            End Get
        End Property

        Public ReadOnly Property S506DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506Detraz
            End Get
        End Property

        Public ReadOnly Property S506RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506RateAnn
            End Get
        End Property

        Public ReadOnly Property S506RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506RataN
            End Get
        End Property

        Public ReadOnly Property S506ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506ImpRata
            End Get
        End Property

        Public ReadOnly Property S507AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Anno
            End Get
        End Property

        Public ReadOnly Property S507PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Periodo
            End Get
        End Property

        Public ReadOnly Property S507TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507TotSpesa
            End Get
        End Property

        Public ReadOnly Property S507SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507SpesaMan
            End Get
        End Property

        Public ReadOnly Property S507PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Perc
            End Get
        End Property

        Public ReadOnly Property S507DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507Detraz
            End Get
        End Property

        Public ReadOnly Property S507RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507RateAnn
            End Get
        End Property

        Public ReadOnly Property S507RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507RataN
            End Get
        End Property

        Public ReadOnly Property S507ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507ImpRata
            End Get
        End Property

        Public ReadOnly Property S508AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Anno
            End Get
        End Property

        Public ReadOnly Property S508PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Periodo
            End Get
        End Property

        Public ReadOnly Property S508TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508TotSpesa
            End Get
        End Property

        Public ReadOnly Property S508SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508SpesaMan
            End Get
        End Property

        Public ReadOnly Property S508PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Perc
            End Get
        End Property

        Public ReadOnly Property S508DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508Detraz
            End Get
        End Property

        Public ReadOnly Property S508RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508RateAnn
            End Get
        End Property

        Public ReadOnly Property S508RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508RataN
            End Get
        End Property

        Public ReadOnly Property S508ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508ImpRata
            End Get
        End Property

        Public ReadOnly Property S509AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Anno
            End Get
        End Property

        Public ReadOnly Property S509PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Periodo
            End Get
        End Property

        Public ReadOnly Property S509TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509TotSpesa
            End Get
        End Property

        Public ReadOnly Property S509SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509SpesaMan
            End Get
        End Property

        Public ReadOnly Property S509DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Detraz
            End Get
        End Property

        Public ReadOnly Property S509RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509RateAnn
            End Get
        End Property

        Public ReadOnly Property S509RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509RataN
            End Get
        End Property

        Public ReadOnly Property S509ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509ImpRata
            End Get
        End Property

        Public ReadOnly Property S510AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Anno
            End Get
        End Property

        Public ReadOnly Property S510PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Periodo
            End Get
        End Property

        Public ReadOnly Property S510TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510TotSpesa
            End Get
        End Property

        Public ReadOnly Property S510SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510SpesaMan
            End Get
        End Property

        Public ReadOnly Property S510DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Detraz
            End Get
        End Property

        Public ReadOnly Property S510RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510RateAnn
            End Get
        End Property

        Public ReadOnly Property S510RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510RataN
            End Get
        End Property

        Public ReadOnly Property S510ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510ImpRata
            End Get
        End Property

        Public ReadOnly Property S511AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Anno
            End Get
        End Property

        Public ReadOnly Property S511PeriodoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Periodo
            End Get
        End Property

        Public ReadOnly Property S511TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511TotSpesa
            End Get
        End Property

        Public ReadOnly Property S511SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511SpesaMan
            End Get
        End Property

        Public ReadOnly Property S511DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Detraz
            End Get
        End Property

        Public ReadOnly Property S511RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511RateAnn
            End Get
        End Property

        Public ReadOnly Property S511RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511RataN
            End Get
        End Property

        Public ReadOnly Property S511ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511ImpRata
            End Get
        End Property

        Public ReadOnly Property S512AnnoColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512Anno
            End Get
        End Property

        Public ReadOnly Property S512TotSpesaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512TotSpesa
            End Get
        End Property

        Public ReadOnly Property S512SpesaManColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512SpesaMan
            End Get
        End Property

        Public ReadOnly Property S512DetrazColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512Detraz
            End Get
        End Property

        Public ReadOnly Property S512RateAnnColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512RateAnn
            End Get
        End Property

        Public ReadOnly Property S512RataNColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512RataN
            End Get
        End Property

        Public ReadOnly Property S512ImpRataColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512ImpRata
            End Get
        End Property

        Public ReadOnly Property S508_2AColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508_2A
            End Get
        End Property

        Public ReadOnly Property S501NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS501NoConvRate
            End Get
        End Property

        Public ReadOnly Property S502NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS502NoConvRate
            End Get
        End Property

        Public ReadOnly Property S503NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS503NoConvRate
            End Get
        End Property

        Public ReadOnly Property S504NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS504NoConvRate
            End Get
        End Property

        Public ReadOnly Property S505NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS505NoConvRate
            End Get
        End Property

        Public ReadOnly Property S506NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS506NoConvRate
            End Get
        End Property

        Public ReadOnly Property S507NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS507NoConvRate
            End Get
        End Property

        Public ReadOnly Property S508NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS508NoConvRate
            End Get
        End Property

        Public ReadOnly Property S509NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509NoConvRate
            End Get
        End Property

        Public ReadOnly Property S510NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510NoConvRate
            End Get
        End Property

        Public ReadOnly Property S511NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511NoConvRate
            End Get
        End Property

        Public ReadOnly Property S512NoConvRateColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512NoConvRate
            End Get
        End Property

        Public ReadOnly Property S509AliquotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS509Aliquota
            End Get
        End Property

        Public ReadOnly Property S510AliquotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS510Aliquota
            End Get
        End Property

        Public ReadOnly Property S511AliquotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS511Aliquota
            End Get
        End Property

        Public ReadOnly Property S512AliquotaColumn() As System.Data.DataColumn
            Get
                Return Me.dcS512Aliquota
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_138Row
            Get
                Return CType(Me.Rows(index), _760_138Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_138DataTable = CType(MyBase.Clone, _760_138DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_138Row() As _760_138Row
            Return CType(Me.NewRow, _760_138Row)
        End Function

        Public Sub Remove_760_138Row(ByVal row As _760_138Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_138Row(ByVal row As _760_138Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_138Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_138Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_138Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_138Row)
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_138Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_138 As _760_138DataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_138 = CType(Me.Table, _760_138DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.FLAGColumn), Me.dt760_138.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.FLAGColumn), value, Me.dt760_138.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.DatVarColumn), Me.dt760_138.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.DatVarColumn), value, Me.dt760_138.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.OraVarColumn), Me.dt760_138.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.OraVarColumn), value, Me.dt760_138.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.FlagEditColumn), Me.dt760_138.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.FlagEditColumn), value, Me.dt760_138.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.ChiavePadreDicColumn), Me.dt760_138.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.ChiavePadreDicColumn), value, Me.dt760_138.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.ChiavePadreCustomColumn), Me.dt760_138.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.ChiavePadreCustomColumn), value, Me.dt760_138.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.ChiaveCustomColumn), Me.dt760_138.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.ChiaveCustomColumn), value, Me.dt760_138.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.CalcoloColumn), Me.dt760_138.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_138", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_138.CalcoloColumn), value, Me.dt760_138.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.ProvenienzaColumn), Me.dt760_138.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(Me.dt760_138.ProvenienzaColumn), value, Me.dt760_138.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property S500Anno() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_138.S500AnnoColumn), Me.dt760_138.S500AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_138.S500AnnoColumn), value, Me.dt760_138.S500AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S500Periodo() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S500PeriodoColumn), Me.dt760_138.S500PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S500Periodo della tabella 760_138", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_138.S500PeriodoColumn), value, Me.dt760_138.S500PeriodoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property S500TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S500TotSpesaColumn), Me.dt760_138.S500TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_138.S500TotSpesaColumn), value, Me.dt760_138.S500TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S500TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S500TotSpesaColumn), Me.dt760_138.S500TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S500SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S500SpesaManColumn), Me.dt760_138.S500SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_138.S500SpesaManColumn), value, Me.dt760_138.S500SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S500SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_138.S500SpesaManColumn), Me.dt760_138.S500SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S500Perc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_138.S500PercColumn), Me.dt760_138.S500PercColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S500Perc della tabella 760_138", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_138.S500PercColumn), value, Me.dt760_138.S500PercColumn.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
