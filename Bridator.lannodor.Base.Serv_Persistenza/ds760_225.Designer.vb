Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class ds760_225
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_225DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property NX22_DaGCColumn() As DataColumn
            Get
                Return Me.dcNX22_DaGC
            End Get
        End Property
        
        Public ReadOnly Property NX22_DaGN_AbruzzoColumn() As DataColumn
            Get
                Return Me.dcNX22_DaGN_Abruzzo
            End Get
        End Property
        
        Public ReadOnly Property NX22_DaGC_AbruzzoColumn() As DataColumn
            Get
                Return Me.dcNX22_DaGC_Abruzzo
            End Get
        End Property
        
        Public ReadOnly Property NX22_Cons_AbruzzoColumn() As DataColumn
            Get
                Return Me.dcNX22_Cons_Abruzzo
            End Get
        End Property
        
        Public ReadOnly Property NX22_ConsColumn() As DataColumn
            Get
                Return Me.dcNX22_Cons
            End Get
        End Property
        
        Public ReadOnly Property SezIV_TotColumn() As DataColumn
            Get
                Return Me.dcSezIV_Tot
            End Get
        End Property
        
        Public ReadOnly Property NX28Column() As DataColumn
            Get
                Return Me.dcNX28
            End Get
        End Property
        
        Public ReadOnly Property NX29_DaGNColumn() As DataColumn
            Get
                Return Me.dcNX29_DaGN
            End Get
        End Property
        
        Public ReadOnly Property NX29_DaGCColumn() As DataColumn
            Get
                Return Me.dcNX29_DaGC
            End Get
        End Property
        
        Public ReadOnly Property NX29Column() As DataColumn
            Get
                Return Me.dcNX29
            End Get
        End Property
        
        Public ReadOnly Property SezV_TotColumn() As DataColumn
            Get
                Return Me.dcSezV_Tot
            End Get
        End Property
        
        Public ReadOnly Property NX35Column() As DataColumn
            Get
                Return Me.dcNX35
            End Get
        End Property
        
        Public ReadOnly Property SezVI_TotColumn() As DataColumn
            Get
                Return Me.dcSezVI_Tot
            End Get
        End Property
        
        Public ReadOnly Property NX41_DaRXColumn() As DataColumn
            Get
                Return Me.dcNX41_DaRX
            End Get
        End Property
        
        Public ReadOnly Property NX41Column() As DataColumn
            Get
                Return Me.dcNX41
            End Get
        End Property
        
        Public ReadOnly Property SezVII_TotColumn() As DataColumn
            Get
                Return Me.dcSezVII_Tot
            End Get
        End Property
        
        Public ReadOnly Property NX47Column() As DataColumn
            Get
                Return Me.dcNX47
            End Get
        End Property
        
        Public ReadOnly Property NX48_DaRXColumn() As DataColumn
            Get
                Return Me.dcNX48_DaRX
            End Get
        End Property
        
        Public ReadOnly Property NX48Column() As DataColumn
            Get
                Return Me.dcNX48
            End Get
        End Property
        
        Public ReadOnly Property SezVIII_TotColumn() As DataColumn
            Get
                Return Me.dcSezVIII_Tot
            End Get
        End Property
        
        Public ReadOnly Property NX54Column() As DataColumn
            Get
                Return Me.dcNX54
            End Get
        End Property
        
        Public ReadOnly Property NX55SaldoColumn() As DataColumn
            Get
                Return Me.dcNX55Saldo
            End Get
        End Property
        
        Public ReadOnly Property NX55AccontoColumn() As DataColumn
            Get
                Return Me.dcNX55Acconto
            End Get
        End Property
        
        Public ReadOnly Property NX55c1Column() As DataColumn
            Get
                Return Me.dcNX55c1
            End Get
        End Property
        
        Public ReadOnly Property NX55c2Column() As DataColumn
            Get
                Return Me.dcNX55c2
            End Get
        End Property
        
        Public ReadOnly Property NX55c3Column() As DataColumn
            Get
                Return Me.dcNX55c3
            End Get
        End Property
        
        Public ReadOnly Property NX55c4Column() As DataColumn
            Get
                Return Me.dcNX55c4
            End Get
        End Property
        
        Public ReadOnly Property EccUtilGN21Column() As DataColumn
            Get
                Return Me.dcEccUtilGN21
            End Get
        End Property
        
        Public ReadOnly Property EccUtilGC21Column() As DataColumn
            Get
                Return Me.dcEccUtilGC21
            End Get
        End Property
        
        Public ReadOnly Property NX56_IAccGN21Column() As DataColumn
            Get
                Return Me.dcNX56_IAccGN21
            End Get
        End Property
        
        Public ReadOnly Property NX56_IAccGC21Column() As DataColumn
            Get
                Return Me.dcNX56_IAccGC21
            End Get
        End Property
        
        Public ReadOnly Property NX56_IIAccGN21Column() As DataColumn
            Get
                Return Me.dcNX56_IIAccGN21
            End Get
        End Property
        
        Public ReadOnly Property NX56_IIAccGC21Column() As DataColumn
            Get
                Return Me.dcNX56_IIAccGC21
            End Get
        End Property
        
        Public ReadOnly Property FlagNX56Column() As DataColumn
            Get
                Return Me.dcFlagNX56
            End Get
        End Property
        
        Public ReadOnly Property NX56c1Column() As DataColumn
            Get
                Return Me.dcNX56c1
            End Get
        End Property
        
        Public ReadOnly Property NX56c2Column() As DataColumn
            Get
                Return Me.dcNX56c2
            End Get
        End Property
        
        Public ReadOnly Property NX56c3Column() As DataColumn
            Get
                Return Me.dcNX56c3
            End Get
        End Property
        
        Public ReadOnly Property EccUtilColumn() As DataColumn
            Get
                Return Me.dcEccUtil
            End Get
        End Property
        
        Public ReadOnly Property SezIX_Totc1Column() As DataColumn
            Get
                Return Me.dcSezIX_Totc1
            End Get
        End Property
        
        Public ReadOnly Property SezIX_Totc2Column() As DataColumn
            Get
                Return Me.dcSezIX_Totc2
            End Get
        End Property
        
        Public ReadOnly Property NX62c1Column() As DataColumn
            Get
                Return Me.dcNX62c1
            End Get
        End Property
        
        Public ReadOnly Property NX62c2Column() As DataColumn
            Get
                Return Me.dcNX62c2
            End Get
        End Property
        
        Public ReadOnly Property NX62c3Column() As DataColumn
            Get
                Return Me.dcNX62c3
            End Get
        End Property
        
        Public ReadOnly Property NX74_DaGNColumn() As DataColumn
            Get
                Return Me.dcNX74_DaGN
            End Get
        End Property
        
        Public ReadOnly Property NX74_DaGCColumn() As DataColumn
            Get
                Return Me.dcNX74_DaGC
            End Get
        End Property
        
        Public ReadOnly Property NX74Column() As DataColumn
            Get
                Return Me.dcNX74
            End Get
        End Property
        
        Public ReadOnly Property SezXII_TotColumn() As DataColumn
            Get
                Return Me.dcSezXII_Tot
            End Get
        End Property
        
        Public ReadOnly Property NX80Column() As DataColumn
            Get
                Return Me.dcNX80
            End Get
        End Property
        
        Public ReadOnly Property NX81_DaGNColumn() As DataColumn
            Get
                Return Me.dcNX81_DaGN
            End Get
        End Property
        
        Public ReadOnly Property NX81_DaGCColumn() As DataColumn
            Get
                Return Me.dcNX81_DaGC
            End Get
        End Property
        
        Public ReadOnly Property NX81_DaGN15c1Column() As DataColumn
            Get
                Return Me.dcNX81_DaGN15c1
            End Get
        End Property
        
        Public ReadOnly Property NX81_DaGC15c1Column() As DataColumn
            Get
                Return Me.dcNX81_DaGC15c1
            End Get
        End Property
        
        Public ReadOnly Property NX81_ImpDeducibileColumn() As DataColumn
            Get
                Return Me.dcNX81_ImpDeducibile
            End Get
        End Property
        
        Public ReadOnly Property NX81_StartupSocColumn() As DataColumn
            Get
                Return Me.dcNX81_StartupSoc
            End Get
        End Property
        
        Public ReadOnly Property Sez_XIII_TotDeduColumn() As DataColumn
            Get
                Return Me.dcSez_XIII_TotDedu
            End Get
        End Property
        
        Public ReadOnly Property Sez_XIII_TotSocColumn() As DataColumn
            Get
                Return Me.dcSez_XIII_TotSoc
            End Get
        End Property
        
        Public ReadOnly Property NX87_TotDeducibileColumn() As DataColumn
            Get
                Return Me.dcNX87_TotDeducibile
            End Get
        End Property
        
        Public ReadOnly Property NX87_TotSocColumn() As DataColumn
            Get
                Return Me.dcNX87_TotSoc
            End Get
        End Property
        
        Public ReadOnly Property NX94_DaGNColumn() As DataColumn
            Get
                Return Me.dcNX94_DaGN
            End Get
        End Property
        
        Public ReadOnly Property NX94_DaGCColumn() As DataColumn
            Get
                Return Me.dcNX94_DaGC
            End Get
        End Property
        
        Public ReadOnly Property NX94_UniDetConsColumn() As DataColumn
            Get
                Return Me.dcNX94_UniDetCons
            End Get
        End Property
        
        Public ReadOnly Property NX94_UniDetColumn() As DataColumn
            Get
                Return Me.dcNX94_UniDet
            End Get
        End Property
        
        Public ReadOnly Property NX94_TotUniDetColumn() As DataColumn
            Get
                Return Me.dcNX94_TotUniDet
            End Get
        End Property
        
        Public ReadOnly Property NumSezI_ConsColumn() As DataColumn
            Get
                Return Me.dcNumSezI_Cons
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIColumn() As DataColumn
            Get
                Return Me.dcNumSezII
            End Get
        End Property
        
        Public ReadOnly Property NumSezIIIColumn() As DataColumn
            Get
                Return Me.dcNumSezIII
            End Get
        End Property
        
        Public ReadOnly Property NumSezIVColumn() As DataColumn
            Get
                Return Me.dcNumSezIV
            End Get
        End Property
        
        Public ReadOnly Property NumSezVColumn() As DataColumn
            Get
                Return Me.dcNumSezV
            End Get
        End Property
        
        Public ReadOnly Property NumSezVIColumn() As DataColumn
            Get
                Return Me.dcNumSezVI
            End Get
        End Property
        
        Public ReadOnly Property NumSezVIIColumn() As DataColumn
            Get
                Return Me.dcNumSezVII
            End Get
        End Property
        
        Public ReadOnly Property NumSezVIIIColumn() As DataColumn
            Get
                Return Me.dcNumSezVIII
            End Get
        End Property
        
        Public ReadOnly Property NumSezIXColumn() As DataColumn
            Get
                Return Me.dcNumSezIX
            End Get
        End Property
        
        Public ReadOnly Property NumSezXAColumn() As DataColumn
            Get
                Return Me.dcNumSezXA
            End Get
        End Property
        
        Public ReadOnly Property NumSezXBColumn() As DataColumn
            Get
                Return Me.dcNumSezXB
            End Get
        End Property
        
        Public ReadOnly Property NumSezXIColumn() As DataColumn
            Get
                Return Me.dcNumSezXI
            End Get
        End Property
        
        Public ReadOnly Property NumSezXIIColumn() As DataColumn
            Get
                Return Me.dcNumSezXII
            End Get
        End Property
        
        Public ReadOnly Property NumSezXIIIColumn() As DataColumn
            Get
                Return Me.dcNumSezXIII
            End Get
        End Property
        
        Public ReadOnly Property NumSezXIVColumn() As DataColumn
            Get
                Return Me.dcNumSezXIV
            End Get
        End Property
        
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return Me.dcForzaDati
            End Get
        End Property
        
        Public ReadOnly Property NX56GN21Column() As DataColumn
            Get
                Return Me.dcNX56GN21
            End Get
        End Property
        
        Public ReadOnly Property NX56GC21Column() As DataColumn
            Get
                Return Me.dcNX56GC21
            End Get
        End Property
        
        Public ReadOnly Property NX56TotaleColumn() As DataColumn
            Get
                Return Me.dcNX56Totale
            End Get
        End Property
        
        Public ReadOnly Property NX1_ErogDaGN_IresColumn() As DataColumn
            Get
                Return Me.dcNX1_ErogDaGN_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX1_ErogDaGC_IresColumn() As DataColumn
            Get
                Return Me.dcNX1_ErogDaGC_Ires
            End Get
        End Property
        
        Public ReadOnly Property SezI_TotErog_IresColumn() As DataColumn
            Get
                Return Me.dcSezI_TotErog_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX74_IresColumn() As DataColumn
            Get
                Return Me.dcNX74_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX80_IresColumn() As DataColumn
            Get
                Return Me.dcNX80_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX81_IresColumn() As DataColumn
            Get
                Return Me.dcNX81_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX81Det_IresColumn() As DataColumn
            Get
                Return Me.dcNX81Det_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX87_IresColumn() As DataColumn
            Get
                Return Me.dcNX87_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX87Det_IresColumn() As DataColumn
            Get
                Return Me.dcNX87Det_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX94_UniDetCons_IresColumn() As DataColumn
            Get
                Return Me.dcNX94_UniDetCons_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX94_TotUniDet_IresColumn() As DataColumn
            Get
                Return Me.dcNX94_TotUniDet_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX15_DaGN_IresColumn() As DataColumn
            Get
                Return Me.dcNX15_DaGN_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX15_DaGC_IresColumn() As DataColumn
            Get
                Return Me.dcNX15_DaGC_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX15_IresColumn() As DataColumn
            Get
                Return Me.dcNX15_Ires
            End Get
        End Property
        
        Public ReadOnly Property SezIII_Tot_IresColumn() As DataColumn
            Get
                Return Me.dcSezIII_Tot_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX21_IresColumn() As DataColumn
            Get
                Return Me.dcNX21_Ires
            End Get
        End Property
        
        Public ReadOnly Property NX22_DaGN_AllSocColumn() As DataColumn
            Get
                Return Me.dcNX22_DaGN_AllSoc
            End Get
        End Property
        
        Public ReadOnly Property NX22_DaGC_AllSocColumn() As DataColumn
            Get
                Return Me.dcNX22_DaGC_AllSoc
            End Get
        End Property
        
        Public ReadOnly Property NX22_AllSocColumn() As DataColumn
            Get
                Return Me.dcNX22_AllSoc
            End Get
        End Property
        
        Public ReadOnly Property SezIV_AllSocColumn() As DataColumn
            Get
                Return Me.dcSezIV_AllSoc
            End Get
        End Property
        
        Public ReadOnly Property NX28_c1Column() As DataColumn
            Get
                Return Me.dcNX28_c1
            End Get
        End Property
        
        Public ReadOnly Property NX56GN21_ImpSostColumn() As DataColumn
            Get
                Return Me.dcNX56GN21_ImpSost
            End Get
        End Property
        
        Public ReadOnly Property NX56GC21_ImpSostColumn() As DataColumn
            Get
                Return Me.dcNX56GC21_ImpSost
            End Get
        End Property
        
        Public ReadOnly Property NX56c4Column() As DataColumn
            Get
                Return Me.dcNX56c4
            End Get
        End Property
        
        Public ReadOnly Property SezIX_ImpSostColumn() As DataColumn
            Get
                Return Me.dcSezIX_ImpSost
            End Get
        End Property
        
        Public ReadOnly Property NX62c4Column() As DataColumn
            Get
                Return Me.dcNX62c4
            End Get
        End Property
        
        Public ReadOnly Property NX74_DaRSColumn() As DataColumn
            Get
                Return Me.dcNX74_DaRS
            End Get
        End Property
        
        Public ReadOnly Property NX74DedColumn() As DataColumn
            Get
                Return Me.dcNX74Ded
            End Get
        End Property
        
        Public ReadOnly Property SezXII_DedColumn() As DataColumn
            Get
                Return Me.dcSezXII_Ded
            End Get
        End Property
        
        Public ReadOnly Property NX80DedColumn() As DataColumn
            Get
                Return Me.dcNX80Ded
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_225Row
            Get
                Return CType(Me.Rows(index),_760_225Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim cln As _760_225DataTable = CType(MyBase.Clone,_760_225DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_225Row() As _760_225Row
            Return CType(Me.NewRow,_760_225Row)
        End Function
        
        Public Sub Remove_760_225Row(ByVal row As _760_225Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_225Row(ByVal row As _760_225Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _760_225Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_225Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_225Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_225Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _760_225Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_225 = CType(Me.Table,_760_225DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.FLAGColumn), Me.dt760_225.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.FLAGColumn), value, Me.dt760_225.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.DatVarColumn), Me.dt760_225.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.DatVarColumn), value, Me.dt760_225.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.OraVarColumn), Me.dt760_225.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.OraVarColumn), value, Me.dt760_225.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.FlagEditColumn), Me.dt760_225.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.FlagEditColumn), value, Me.dt760_225.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.ChiavePadreColumn), Me.dt760_225.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.ChiavePadreColumn), value, Me.dt760_225.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_225.ChiaveCustomColumn), Me.dt760_225.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.ChiaveCustomColumn), value, Me.dt760_225.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_NX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_225.Calc_NXColumn), Me.dt760_225.Calc_NXColumn.ColumnName)
            End Get
            Set
                If Not ("0|1|2".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_NX della tabella 760_225", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_225.Calc_NXColumn), value, Me.dt760_225.Calc_NXColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property NX1_DaGN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_DaGNColumn), Me.dt760_225.NX1_DaGNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX1_DaGNColumn), value, Me.dt760_225.NX1_DaGNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX1_DaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_DaGNColumn), Me.dt760_225.NX1_DaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX1_DaGC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_DaGCColumn), Me.dt760_225.NX1_DaGCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX1_DaGCColumn), value, Me.dt760_225.NX1_DaGCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX1_DaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_DaGCColumn), Me.dt760_225.NX1_DaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX1_ErogDaGN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_ErogDaGNColumn), Me.dt760_225.NX1_ErogDaGNColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX1_ErogDaGNColumn), value, Me.dt760_225.NX1_ErogDaGNColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX1_ErogDaGN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_ErogDaGNColumn), Me.dt760_225.NX1_ErogDaGNColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NX1_ErogDaGC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_ErogDaGCColumn), Me.dt760_225.NX1_ErogDaGCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.NX1_ErogDaGCColumn), value, Me.dt760_225.NX1_ErogDaGCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property NX1_ErogDaGC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.NX1_ErogDaGCColumn), Me.dt760_225.NX1_ErogDaGCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotOneri() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.TotOneriColumn), Me.dt760_225.TotOneriColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_225.TotOneriColumn), value, Me.dt760_225.TotOneriColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotOneri(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_225.TotOneriColumn), Me.dt760_225.TotOneriColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
