Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_191
    Inherits DataSetBase

    Partial Public Class _760_191DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property S502TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS502TotSpesa
            End Get
        End Property

        Public ReadOnly Property S502SpesaManColumn() As DataColumn
            Get
                Return Me.dcS502SpesaMan
            End Get
        End Property

        Public ReadOnly Property S502PercColumn() As DataColumn
            Get
                Return Me.dcS502Perc
            End Get
        End Property

        Public ReadOnly Property S502DetrazColumn() As DataColumn
            Get
                Return Me.dcS502Detraz
            End Get
        End Property

        Public ReadOnly Property S502RateAnnColumn() As DataColumn
            Get
                Return Me.dcS502RateAnn
            End Get
        End Property

        Public ReadOnly Property S502RataNColumn() As DataColumn
            Get
                Return Me.dcS502RataN
            End Get
        End Property

        Public ReadOnly Property S502ImpRataColumn() As DataColumn
            Get
                Return Me.dcS502ImpRata
            End Get
        End Property

        Public ReadOnly Property S503AnnoColumn() As DataColumn
            Get
                Return Me.dcS503Anno
            End Get
        End Property

        Public ReadOnly Property S503PeriodoColumn() As DataColumn
            Get
                Return Me.dcS503Periodo
            End Get
        End Property

        Public ReadOnly Property S503TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS503TotSpesa
            End Get
        End Property

        Public ReadOnly Property S503SpesaManColumn() As DataColumn
            Get
                Return Me.dcS503SpesaMan
            End Get
        End Property

        Public ReadOnly Property S503PercColumn() As DataColumn
            Get
                Return Me.dcS503Perc
            End Get
        End Property

        Public ReadOnly Property S503DetrazColumn() As DataColumn
            Get
                Return Me.dcS503Detraz
            End Get
        End Property

        Public ReadOnly Property S503RateAnnColumn() As DataColumn
            Get
                Return Me.dcS503RateAnn
            End Get
        End Property

        Public ReadOnly Property S503RataNColumn() As DataColumn
            Get
                Return Me.dcS503RataN
            End Get
        End Property

        Public ReadOnly Property S503ImpRataColumn() As DataColumn
            Get
                Return Me.dcS503ImpRata
            End Get
        End Property

        Public ReadOnly Property S504AnnoColumn() As DataColumn
            Get
                Return Me.dcS504Anno
            End Get
        End Property

        Public ReadOnly Property S504PeriodoColumn() As DataColumn
            Get
                Return Me.dcS504Periodo
            End Get
        End Property

        Public ReadOnly Property S504TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS504TotSpesa
            End Get
        End Property

        Public ReadOnly Property S504SpesaManColumn() As DataColumn
            Get
                Return Me.dcS504SpesaMan
            End Get
        End Property

        Public ReadOnly Property S504PercColumn() As DataColumn
            Get
                Return Me.dcS504Perc
            End Get
        End Property

        Public ReadOnly Property S504DetrazColumn() As DataColumn
            Get
                Return Me.dcS504Detraz
            End Get
        End Property

        Public ReadOnly Property S504RateAnnColumn() As DataColumn
            Get
                Return Me.dcS504RateAnn
            End Get
        End Property

        Public ReadOnly Property S504RataNColumn() As DataColumn
            Get
                Return Me.dcS504RataN
            End Get
        End Property

        Public ReadOnly Property S504ImpRataColumn() As DataColumn
            Get
                Return Me.dcS504ImpRata
            End Get
        End Property

        Public ReadOnly Property S505AnnoColumn() As DataColumn
            Get
                Return Me.dcS505Anno
            End Get
        End Property

        Public ReadOnly Property S505PeriodoColumn() As DataColumn
            Get
                Return Me.dcS505Periodo
            End Get
        End Property

        Public ReadOnly Property S505TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS505TotSpesa
            End Get
        End Property

        Public ReadOnly Property S505SpesaManColumn() As DataColumn
            Get
                Return Me.dcS505SpesaMan
            End Get
        End Property

        Public ReadOnly Property S505PercColumn() As DataColumn
            Get
                Return Me.dcS505Perc
            End Get
        End Property

        Public ReadOnly Property S505DetrazColumn() As DataColumn
            Get
                Return Me.dcS505Detraz
            End Get
        End Property

        Public ReadOnly Property S505RateAnnColumn() As DataColumn
            Get
                Return Me.dcS505RateAnn
            End Get
        End Property

        Public ReadOnly Property S505RataNColumn() As DataColumn
            Get
                Return Me.dcS505RataN
            End Get
        End Property

        Public ReadOnly Property S505ImpRataColumn() As DataColumn
            Get
                Return Me.dcS505ImpRata
            End Get
        End Property

        Public ReadOnly Property S506AnnoColumn() As DataColumn
            Get
                Return Me.dcS506Anno
            End Get
        End Property

        Public ReadOnly Property S506PeriodoColumn() As DataColumn
            Get
                Return Me.dcS506Periodo
            End Get
        End Property

        Public ReadOnly Property S506TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS506TotSpesa
            End Get
        End Property

        Public ReadOnly Property S506SpesaManColumn() As DataColumn
            Get
                Return Me.dcS506SpesaMan
            End Get
        End Property

        Public ReadOnly Property S506PercColumn() As DataColumn
            Get
                Return Me.dcS506Perc
            End Get
        End Property

        Public ReadOnly Property S506DetrazColumn() As DataColumn
            Get
                Return Me.dcS506Detraz
            End Get
        End Property

        Public ReadOnly Property S506RateAnnColumn() As DataColumn
            Get
                Return Me.dcS506RateAnn
            End Get
        End Property

        Public ReadOnly Property S506RataNColumn() As DataColumn
            Get
                Return Me.dcS506RataN
            End Get
        End Property

        Public ReadOnly Property S506ImpRataColumn() As DataColumn
            Get
                Return Me.dcS506ImpRata
            End Get
        End Property

        Public ReadOnly Property S507AnnoColumn() As DataColumn
            Get
                Return Me.dcS507Anno
            End Get
        End Property

        Public ReadOnly Property S507PeriodoColumn() As DataColumn
            Get
                Return Me.dcS507Periodo
            End Get
        End Property

        Public ReadOnly Property S507TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS507TotSpesa
            End Get
        End Property

        Public ReadOnly Property S507SpesaManColumn() As DataColumn
            Get
                Return Me.dcS507SpesaMan
            End Get
        End Property

        Public ReadOnly Property S507PercColumn() As DataColumn
            Get
                Return Me.dcS507Perc
            End Get
        End Property

        Public ReadOnly Property S507DetrazColumn() As DataColumn
            Get
                Return Me.dcS507Detraz
            End Get
        End Property

        Public ReadOnly Property S507RateAnnColumn() As DataColumn
            Get
                Return Me.dcS507RateAnn
            End Get
        End Property

        Public ReadOnly Property S507RataNColumn() As DataColumn
            Get
                Return Me.dcS507RataN
            End Get
        End Property

        Public ReadOnly Property S507ImpRataColumn() As DataColumn
            Get
                Return Me.dcS507ImpRata
            End Get
        End Property

        Public ReadOnly Property S508AnnoColumn() As DataColumn
            Get
                Return Me.dcS508Anno
            End Get
        End Property

        Public ReadOnly Property S508PeriodoColumn() As DataColumn
            Get
                Return Me.dcS508Periodo
            End Get
        End Property

        Public ReadOnly Property S508_2AColumn() As DataColumn
            Get
                Return Me.dcS508_2A
            End Get
        End Property

        Public ReadOnly Property S508TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS508TotSpesa
            End Get
        End Property

        Public ReadOnly Property S508SpesaManColumn() As DataColumn
            Get
                Return Me.dcS508SpesaMan
            End Get
        End Property

        Public ReadOnly Property S508PercColumn() As DataColumn
            Get
                Return Me.dcS508Perc
            End Get
        End Property

        Public ReadOnly Property S508DetrazColumn() As DataColumn
            Get
                Return Me.dcS508Detraz
            End Get
        End Property

        Public ReadOnly Property S508RateAnnColumn() As DataColumn
            Get
                Return Me.dcS508RateAnn
            End Get
        End Property

        Public ReadOnly Property S508RataNColumn() As DataColumn
            Get
                Return Me.dcS508RataN
            End Get
        End Property

        Public ReadOnly Property S508ImpRataColumn() As DataColumn
            Get
                Return Me.dcS508ImpRata
            End Get
        End Property

        Public ReadOnly Property S509AnnoColumn() As DataColumn
            Get
                Return Me.dcS509Anno
            End Get
        End Property

        Public ReadOnly Property S509PeriodoColumn() As DataColumn
            Get
                Return Me.dcS509Periodo
            End Get
        End Property

        Public ReadOnly Property S509TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS509TotSpesa
            End Get
        End Property

        Public ReadOnly Property S509SpesaManColumn() As DataColumn
            Get
                Return Me.dcS509SpesaMan
            End Get
        End Property

        Public ReadOnly Property S509DetrazColumn() As DataColumn
            Get
                Return Me.dcS509Detraz
            End Get
        End Property

        Public ReadOnly Property S509RateAnnColumn() As DataColumn
            Get
                Return Me.dcS509RateAnn
            End Get
        End Property

        Public ReadOnly Property S509RataNColumn() As DataColumn
            Get
                Return Me.dcS509RataN
            End Get
        End Property

        Public ReadOnly Property S509ImpRataColumn() As DataColumn
            Get
                Return Me.dcS509ImpRata
            End Get
        End Property

        Public ReadOnly Property S510AnnoColumn() As DataColumn
            Get
                Return Me.dcS510Anno
            End Get
        End Property

        Public ReadOnly Property S510PeriodoColumn() As DataColumn
            Get
                Return Me.dcS510Periodo
            End Get
        End Property

        Public ReadOnly Property S510TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS510TotSpesa
            End Get
        End Property

        Public ReadOnly Property S510SpesaManColumn() As DataColumn
            Get
                Return Me.dcS510SpesaMan
            End Get
        End Property

        Public ReadOnly Property S510DetrazColumn() As DataColumn
            Get
                Return Me.dcS510Detraz
            End Get
        End Property

        Public ReadOnly Property S510RateAnnColumn() As DataColumn
            Get
                Return Me.dcS510RateAnn
            End Get
        End Property

        Public ReadOnly Property S510RataNColumn() As DataColumn
            Get
                Return Me.dcS510RataN
            End Get
        End Property

        Public ReadOnly Property S510ImpRataColumn() As DataColumn
            Get
                Return Me.dcS510ImpRata
            End Get
        End Property

        Public ReadOnly Property S511AnnoColumn() As DataColumn
            Get
                Return Me.dcS511Anno
            End Get
        End Property

        Public ReadOnly Property S511PeriodoColumn() As DataColumn
            Get
                Return Me.dcS511Periodo
            End Get
        End Property

        Public ReadOnly Property S511TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS511TotSpesa
            End Get
        End Property

        Public ReadOnly Property S511SpesaManColumn() As DataColumn
            Get
                Return Me.dcS511SpesaMan
            End Get
        End Property

        Public ReadOnly Property S511DetrazColumn() As DataColumn
            Get
                Return Me.dcS511Detraz
            End Get
        End Property

        Public ReadOnly Property S511RateAnnColumn() As DataColumn
            Get
                Return Me.dcS511RateAnn
            End Get
        End Property

        Public ReadOnly Property S511RataNColumn() As DataColumn
            Get
                Return Me.dcS511RataN
            End Get
        End Property

        Public ReadOnly Property S511ImpRataColumn() As DataColumn
            Get
                Return Me.dcS511ImpRata
            End Get
        End Property

        Public ReadOnly Property S512AnnoColumn() As DataColumn
            Get
                Return Me.dcS512Anno
            End Get
        End Property

        Public ReadOnly Property S512TotSpesaColumn() As DataColumn
            Get
                Return Me.dcS512TotSpesa
            End Get
        End Property

        Public ReadOnly Property S512SpesaManColumn() As DataColumn
            Get
                Return Me.dcS512SpesaMan
            End Get
        End Property

        Public ReadOnly Property S512DetrazColumn() As DataColumn
            Get
                Return Me.dcS512Detraz
            End Get
        End Property

        Public ReadOnly Property S512RateAnnColumn() As DataColumn
            Get
                Return Me.dcS512RateAnn
            End Get
        End Property

        Public ReadOnly Property S512RataNColumn() As DataColumn
            Get
                Return Me.dcS512RataN
            End Get
        End Property

        Public ReadOnly Property S512ImpRataColumn() As DataColumn
            Get
                Return Me.dcS512ImpRata
            End Get
        End Property

        Public ReadOnly Property S501NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS501NoConvRate
            End Get
        End Property

        Public ReadOnly Property S502NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS502NoConvRate
            End Get
        End Property

        Public ReadOnly Property S503NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS503NoConvRate
            End Get
        End Property

        Public ReadOnly Property S504NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS504NoConvRate
            End Get
        End Property

        Public ReadOnly Property S505NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS505NoConvRate
            End Get
        End Property

        Public ReadOnly Property S506NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS506NoConvRate
            End Get
        End Property

        Public ReadOnly Property S507NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS507NoConvRate
            End Get
        End Property

        Public ReadOnly Property S508NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS508NoConvRate
            End Get
        End Property

        Public ReadOnly Property S509NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS509NoConvRate
            End Get
        End Property

        Public ReadOnly Property S510NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS510NoConvRate
            End Get
        End Property

        Public ReadOnly Property S511NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS511NoConvRate
            End Get
        End Property

        Public ReadOnly Property S512NoConvRateColumn() As DataColumn
            Get
                Return Me.dcS512NoConvRate
            End Get
        End Property

        Public ReadOnly Property S509AliquotaColumn() As DataColumn
            Get
                Return Me.dcS509Aliquota
            End Get
        End Property

        Public ReadOnly Property S510AliquotaColumn() As DataColumn
            Get
                Return Me.dcS510Aliquota
            End Get
        End Property

        Public ReadOnly Property S511AliquotaColumn() As DataColumn
            Get
                Return Me.dcS511Aliquota
            End Get
        End Property

        Public ReadOnly Property S512AliquotaColumn() As DataColumn
            Get
                Return Me.dcS512Aliquota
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
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_191Row
            Get
                Return CType(Me.Rows(index), _760_191Row)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim cln As _760_191DataTable = CType(MyBase.Clone, _760_191DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_760_191Row() As _760_191Row
            Return CType(Me.NewRow, _760_191Row)
        End Function

        Public Sub Remove_760_191Row(ByVal row As _760_191Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_191Row(ByVal row As _760_191Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_191Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_191Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _760_191Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _760_191Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_191Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dt760_191 As _760_191DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_191 = CType(Me.Table, _760_191DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.FLAGColumn), Me.dt760_191.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.FLAGColumn), value, Me.dt760_191.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.DatVarColumn), Me.dt760_191.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.DatVarColumn), value, Me.dt760_191.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.OraVarColumn), Me.dt760_191.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.OraVarColumn), value, Me.dt760_191.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.FlagEditColumn), Me.dt760_191.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.FlagEditColumn), value, Me.dt760_191.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreDic() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.ChiavePadreDicColumn), Me.dt760_191.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.ChiavePadreDicColumn), value, Me.dt760_191.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadreCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.ChiavePadreCustomColumn), Me.dt760_191.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.ChiavePadreCustomColumn), value, Me.dt760_191.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.ChiaveCustomColumn), Me.dt760_191.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.ChiaveCustomColumn), value, Me.dt760_191.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_191.CalcoloColumn), Me.dt760_191.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'aggiunto per controllare il valore da inserire nei campi valorizzati da combo
                'con la proprieta' VaoriAmmessi
                'Quando la stringa e' vuota il metodo Contains restituisce true
                If "0|1".Contains(value.ToString()) Then
                    Me.SetField(Me.Item(Me.dt760_191.CalcoloColumn), value, Me.dt760_191.CalcoloColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella 760_191", value.ToString()))
                End If
            End Set
        End Property

        Public Property TipoIns() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_191.TipoInsColumn), Me.dt760_191.TipoInsColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me.Item(Me.dt760_191.TipoInsColumn), value, Me.dt760_191.TipoInsColumn.ColumnName)
            End Set
        End Property

        Public Property S500Anno() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_191.S500AnnoColumn), Me.dt760_191.S500AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me.Item(Me.dt760_191.S500AnnoColumn), value, Me.dt760_191.S500AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property S500Periodo() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_191.S500PeriodoColumn), Me.dt760_191.S500PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'aggiunto per controllare il valore da inserire nei campi valorizzati da combo
                'con la proprieta' VaoriAmmessi
                'Quando la stringa e' vuota il metodo Contains restituisce true
                If "0|1|2|3".Contains(value.ToString()) Then
                    Me.SetField(Me.Item(Me.dt760_191.S500PeriodoColumn), value, Me.dt760_191.S500PeriodoColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S500Periodo della tabella 760_191", value.ToString()))
                End If
            End Set
        End Property

        Public Property S500TotSpesa() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_191.S500TotSpesaColumn), Me.dt760_191.S500TotSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_191.S500TotSpesaColumn), value, Me.dt760_191.S500TotSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S500TotSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_191.S500TotSpesaColumn), Me.dt760_191.S500TotSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S500SpesaMan() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_191.S500SpesaManColumn), Me.dt760_191.S500SpesaManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me.Item(Me.dt760_191.S500SpesaManColumn), value, Me.dt760_191.S500SpesaManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S500SpesaMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_191.S500SpesaManColumn), Me.dt760_191.S500SpesaManColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S500Perc() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_191.S500PercColumn), Me.dt760_191.S500PercColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                'aggiunto per controllare il valore da inserire nei campi valorizzati da combo
                'con la proprieta' VaoriAmmessi
                'Quando la stringa e' vuota il metodo Contains restituisce true
                If "0|1|2|3".Contains(value.ToString()) Then
                    Me.SetField(Me.Item(Me.dt760_191.S500PercColumn), value, Me.dt760_191.S500PercColumn.ColumnName)
                Else
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S500Perc della tabella 760_191", value.ToString()))
                End If
            End Set
        End Property

    End Class

End Class
