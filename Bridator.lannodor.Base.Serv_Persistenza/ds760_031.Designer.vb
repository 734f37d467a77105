Option Strict Off
Option Explicit On

Partial Public Class ds760_031
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_031DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property EC3_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC3_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC3_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC3_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC4_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC4_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC4_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC4_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC4_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC4_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC4_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC4_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC4_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC4_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC5_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC5_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC5_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC5_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC5_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC5_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC5_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC5_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC5_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC5_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC6_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC6_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC6_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC6_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC6_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC6_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC6_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC6_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC6_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC6_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC7_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC7_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC7_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC7_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC7_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC7_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC7_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC7_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC7_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC7_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC8_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC8_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC8_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC8_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC8_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC9_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC9_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC9_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC9_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC9_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC10_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC10_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC10_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC10_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC10_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC11_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC11_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC11_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC11_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC11_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC12_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC12_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC12_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC12_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC12_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC12_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC12_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC12_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC12_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC12_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC13_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC13_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC13_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC13_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC13_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC14_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC14_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC14_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC14_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC14_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC15_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC15_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC15_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC15_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC15_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC16_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC16_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC16_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC16_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC16_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC17_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC17_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC17_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC17_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC17_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property EC18_EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_EccPreg
            End Get
        End Property
        
        Public ReadOnly Property EC18_DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_Dec
            End Get
        End Property
        
        Public ReadOnly Property EC18_ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_ValCiv
            End Get
        End Property
        
        Public ReadOnly Property EC18_ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_ValFis
            End Get
        End Property
        
        Public ReadOnly Property EC18_EccResiduaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_EccResidua
            End Get
        End Property
        
        Public ReadOnly Property TotSezIII__EccPregColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezIII__EccPreg
            End Get
        End Property
        
        Public ReadOnly Property TotSezIII__DecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezIII__Dec
            End Get
        End Property
        
        Public ReadOnly Property TotSezIII__ValCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezIII__ValCiv
            End Get
        End Property
        
        Public ReadOnly Property TotSezIII__ValFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezIII__ValFis
            End Get
        End Property
        
        Public ReadOnly Property TotSezIII__EccResidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcTotSezIII__EccResid
            End Get
        End Property
        
        Public ReadOnly Property ImpoBeniCedDiCuiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpoBeniCedDiCui
            End Get
        End Property
        
        Public ReadOnly Property ImpSostCorrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSostCorr
            End Get
        End Property
        
        Public ReadOnly Property ImpSostIresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcImpSostIres
            End Get
        End Property
        
        Public ReadOnly Property DiCuiRidRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiCuiRidRate
            End Get
        End Property
        
        Public ReadOnly Property EC1_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC1_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC2_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC2_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC3_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC3_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC4_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC4_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC5_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC5_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC6_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC6_Bar
            End Get
        End Property
        
        Public ReadOnly Property Marchi_EccResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcMarchi_EccRes
            End Get
        End Property
        
        Public ReadOnly Property Avviam_EccResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAvviam_EccRes
            End Get
        End Property
        
        Public ReadOnly Property EC8_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_Man
            End Get
        End Property
        
        Public ReadOnly Property EC9_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_Man
            End Get
        End Property
        
        Public ReadOnly Property EC10_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_Man
            End Get
        End Property
        
        Public ReadOnly Property EC11_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_Man
            End Get
        End Property
        
        Public ReadOnly Property EC8_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC8_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC9_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC9_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC10_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC10_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC11_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC11_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC13_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_Man
            End Get
        End Property
        
        Public ReadOnly Property EC14_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_Man
            End Get
        End Property
        
        Public ReadOnly Property EC15_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_Man
            End Get
        End Property
        
        Public ReadOnly Property EC16_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_Man
            End Get
        End Property
        
        Public ReadOnly Property EC17_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_Man
            End Get
        End Property
        
        Public ReadOnly Property EC18_ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_Man
            End Get
        End Property
        
        Public ReadOnly Property EC13_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC13_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC14_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC14_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC15_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC15_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC16_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC16_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC17_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC17_Bar
            End Get
        End Property
        
        Public ReadOnly Property EC18_BarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcEC18_Bar
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_031Row
            Get
                Return CType(Me.Rows(index),_760_031Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _760_031DataTable = CType(MyBase.Clone,_760_031DataTable)
                    cln.InitVars
                    Return cln
        End Function
        
        Public Function New_760_031Row() As _760_031Row
            Return CType(Me.NewRow,_760_031Row)
        End Function
        
        Public Sub Remove_760_031Row(ByVal row As _760_031Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_031Row(ByVal row As _760_031Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _760_031Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_760_031Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_031Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_031Row)
        End Function
    End Class
    
    '''<summary>
    '''Riga DataTable tipizzata
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_031Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_031 As _760_031DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_031 = CType(Me.Table,_760_031DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.FLAGColumn), Me.dt760_031.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.FLAGColumn), value, Me.dt760_031.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.DatVarColumn), Me.dt760_031.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.DatVarColumn), value, Me.dt760_031.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.OraVarColumn), Me.dt760_031.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.OraVarColumn), value, Me.dt760_031.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.FlagEditColumn), Me.dt760_031.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.FlagEditColumn), value, Me.dt760_031.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.ChiavePadreColumn), Me.dt760_031.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.ChiavePadreColumn), value, Me.dt760_031.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.ChiaveCustomColumn), Me.dt760_031.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.ChiaveCustomColumn), value, Me.dt760_031.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_EC() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_031.Calc_ECColumn), Me.dt760_031.Calc_ECColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_EC della tabella 760_031",value.ToString))
                Else
                    Me.SetField(Me.Item(Me.dt760_031.Calc_ECColumn), value, Me.dt760_031.Calc_ECColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property Affranca() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_031.AffrancaColumn), Me.dt760_031.AffrancaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.AffrancaColumn), value, Me.dt760_031.AffrancaColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoInsSezI() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_031.TipoInsSezIColumn), Me.dt760_031.TipoInsSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.TipoInsSezIColumn), value, Me.dt760_031.TipoInsSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property EC1_EccPreg() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_EccPregColumn), Me.dt760_031.EC1_EccPregColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.EC1_EccPregColumn), value, Me.dt760_031.EC1_EccPregColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Descrizione del campo EC1_EccPreg
        '''</summary>
        Public ReadOnly Property EC1_EccPreg(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_EccPregColumn), Me.dt760_031.EC1_EccPregColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC1_Dec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_DecColumn), Me.dt760_031.EC1_DecColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.EC1_DecColumn), value, Me.dt760_031.EC1_DecColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Descrizione del campo EC1_Dec
        '''</summary>
        Public ReadOnly Property EC1_Dec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_DecColumn), Me.dt760_031.EC1_DecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC1_ValCiv() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_ValCivColumn), Me.dt760_031.EC1_ValCivColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.EC1_ValCivColumn), value, Me.dt760_031.EC1_ValCivColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Descrizione del campo EC1_ValCiv
        '''</summary>
        Public ReadOnly Property EC1_ValCiv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_ValCivColumn), Me.dt760_031.EC1_ValCivColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EC1_ValFis() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_031.EC1_ValFisColumn), Me.dt760_031.EC1_ValFisColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_031.EC1_ValFisColumn), value, Me.dt760_031.EC1_ValFisColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
