Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_017DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property F19c1ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcF19c1Man
            End Get
        End Property
        
        Public ReadOnly Property F19c1BeniUsatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcF19c1BeniUsati
            End Get
        End Property
        
        Public ReadOnly Property F19c2ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcF19c2Man
            End Get
        End Property
        
        Public ReadOnly Property F19c2BeniUsatiColumn() As System.Data.DataColumn
            Get
                Return Me.dcF19c2BeniUsati
            End Get
        End Property
        
        Public ReadOnly Property F19c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF19c1
            End Get
        End Property
        
        Public ReadOnly Property F19c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF19c2
            End Get
        End Property
        
        Public ReadOnly Property F20Column() As System.Data.DataColumn
            Get
                Return Me.dcF20
            End Get
        End Property
        
        Public ReadOnly Property F21Column() As System.Data.DataColumn
            Get
                Return Me.dcF21
            End Get
        End Property
        
        Public ReadOnly Property F22Column() As System.Data.DataColumn
            Get
                Return Me.dcF22
            End Get
        End Property
        
        Public ReadOnly Property F23AltrAcqColumn() As System.Data.DataColumn
            Get
                Return Me.dcF23AltrAcq
            End Get
        End Property
        
        Public ReadOnly Property F23Art32Column() As System.Data.DataColumn
            Get
                Return Me.dcF23Art32
            End Get
        End Property
        
        Public ReadOnly Property F23Column() As System.Data.DataColumn
            Get
                Return Me.dcF23
            End Get
        End Property
        
        Public ReadOnly Property F24Column() As System.Data.DataColumn
            Get
                Return Me.dcF24
            End Get
        End Property
        
        Public ReadOnly Property F25c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF25c1
            End Get
        End Property
        
        Public ReadOnly Property F25c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF25c2
            End Get
        End Property
        
        Public ReadOnly Property F26Column() As System.Data.DataColumn
            Get
                Return Me.dcF26
            End Get
        End Property
        
        Public ReadOnly Property F26ripColumn() As System.Data.DataColumn
            Get
                Return Me.dcF26rip
            End Get
        End Property
        
        Public ReadOnly Property F27Column() As System.Data.DataColumn
            Get
                Return Me.dcF27
            End Get
        End Property
        
        Public ReadOnly Property F28AcqC1Column() As System.Data.DataColumn
            Get
                Return Me.dcF28AcqC1
            End Get
        End Property
        
        Public ReadOnly Property F28AcqC2Column() As System.Data.DataColumn
            Get
                Return Me.dcF28AcqC2
            End Get
        End Property
        
        Public ReadOnly Property F28ImpC1Column() As System.Data.DataColumn
            Get
                Return Me.dcF28ImpC1
            End Get
        End Property
        
        Public ReadOnly Property F28ImpC2Column() As System.Data.DataColumn
            Get
                Return Me.dcF28ImpC2
            End Get
        End Property
        
        Public ReadOnly Property F28AcqRsmC1Column() As System.Data.DataColumn
            Get
                Return Me.dcF28AcqRsmC1
            End Get
        End Property
        
        Public ReadOnly Property F28AcqRsmC2Column() As System.Data.DataColumn
            Get
                Return Me.dcF28AcqRsmC2
            End Get
        End Property
        
        Public ReadOnly Property F29DiffColumn() As System.Data.DataColumn
            Get
                Return Me.dcF29Diff
            End Get
        End Property
        
        Public ReadOnly Property F29c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF29c1
            End Get
        End Property
        
        Public ReadOnly Property F29c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF29c2
            End Get
        End Property
        
        Public ReadOnly Property F29c3Column() As System.Data.DataColumn
            Get
                Return Me.dcF29c3
            End Get
        End Property
        
        Public ReadOnly Property F29c4ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcF29c4Man
            End Get
        End Property
        
        Public ReadOnly Property F29c4Column() As System.Data.DataColumn
            Get
                Return Me.dcF29c4
            End Get
        End Property
        
        Public ReadOnly Property CalcSez3_4Column() As System.Data.DataColumn
            Get
                Return Me.dcCalcSez3_4
            End Get
        End Property
        
        Public ReadOnly Property BarSez1Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez1
            End Get
        End Property
        
        Public ReadOnly Property BarSez2Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez2
            End Get
        End Property
        
        Public ReadOnly Property BarSez3Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez3
            End Get
        End Property
        
        Public ReadOnly Property CalSez4Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez4
            End Get
        End Property
        
        Public ReadOnly Property BarSez4Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez4
            End Get
        End Property
        
        Public ReadOnly Property CalSez5Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez5
            End Get
        End Property
        
        Public ReadOnly Property BarSez5Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez5
            End Get
        End Property
        
        Public ReadOnly Property CalSez6Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez6
            End Get
        End Property
        
        Public ReadOnly Property BarSez6Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez6
            End Get
        End Property
        
        Public ReadOnly Property CalSez7Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez7
            End Get
        End Property
        
        Public ReadOnly Property BarSez7Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez7
            End Get
        End Property
        
        Public ReadOnly Property CalSez8Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez8
            End Get
        End Property
        
        Public ReadOnly Property BarSez8Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez8
            End Get
        End Property
        
        Public ReadOnly Property CalSez9Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez9
            End Get
        End Property
        
        Public ReadOnly Property BarSez9Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez9
            End Get
        End Property
        
        Public ReadOnly Property CalSez10Column() As System.Data.DataColumn
            Get
                Return Me.dcCalSez10
            End Get
        End Property
        
        Public ReadOnly Property BarSez10Column() As System.Data.DataColumn
            Get
                Return Me.dcBarSez10
            End Get
        End Property
        
        Public ReadOnly Property F31c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF31c1
            End Get
        End Property
        
        Public ReadOnly Property F31c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF31c2
            End Get
        End Property
        
        Public ReadOnly Property F32Column() As System.Data.DataColumn
            Get
                Return Me.dcF32
            End Get
        End Property
        
        Public ReadOnly Property F33Column() As System.Data.DataColumn
            Get
                Return Me.dcF33
            End Get
        End Property
        
        Public ReadOnly Property F34OpEsentiVEColumn() As System.Data.DataColumn
            Get
                Return Me.dcF34OpEsentiVE
            End Get
        End Property
        
        Public ReadOnly Property F34OpEsentiEscColumn() As System.Data.DataColumn
            Get
                Return Me.dcF34OpEsentiEsc
            End Get
        End Property
        
        Public ReadOnly Property F34c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c1
            End Get
        End Property
        
        Public ReadOnly Property F34c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c2
            End Get
        End Property
        
        Public ReadOnly Property F34c3Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c3
            End Get
        End Property
        
        Public ReadOnly Property F34c4Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c4
            End Get
        End Property
        
        Public ReadOnly Property F34c5Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c5
            End Get
        End Property
        
        Public ReadOnly Property F34c6Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c6
            End Get
        End Property
        
        Public ReadOnly Property F34c7Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c7
            End Get
        End Property
        
        Public ReadOnly Property F34c8Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c8
            End Get
        End Property
        
        Public ReadOnly Property F34c9Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c9
            End Get
        End Property
        
        Public ReadOnly Property F34Calc10Column() As System.Data.DataColumn
            Get
                Return Me.dcF34Calc10
            End Get
        End Property
        
        Public ReadOnly Property F34c10ManColumn() As System.Data.DataColumn
            Get
                Return Me.dcF34c10Man
            End Get
        End Property
        
        Public ReadOnly Property F34c10Column() As System.Data.DataColumn
            Get
                Return Me.dcF34c10
            End Get
        End Property
        
        Public ReadOnly Property F35Column() As System.Data.DataColumn
            Get
                Return Me.dcF35
            End Get
        End Property
        
        Public ReadOnly Property F36Column() As System.Data.DataColumn
            Get
                Return Me.dcF36
            End Get
        End Property
        
        Public ReadOnly Property F37Column() As System.Data.DataColumn
            Get
                Return Me.dcF37
            End Get
        End Property
        
        Public ReadOnly Property RipDaVEColumn() As System.Data.DataColumn
            Get
                Return Me.dcRipDaVE
            End Get
        End Property
        
        Public ReadOnly Property F38c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF38c1
            End Get
        End Property
        
        Public ReadOnly Property F38c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF38c2
            End Get
        End Property
        
        Public ReadOnly Property F39c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF39c1
            End Get
        End Property
        
        Public ReadOnly Property F39c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF39c2
            End Get
        End Property
        
        Public ReadOnly Property F40c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF40c1
            End Get
        End Property
        
        Public ReadOnly Property F40c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF40c2
            End Get
        End Property
        
        Public ReadOnly Property F41c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF41c1
            End Get
        End Property
        
        Public ReadOnly Property F41c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF41c2
            End Get
        End Property
        
        Public ReadOnly Property F42c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF42c1
            End Get
        End Property
        
        Public ReadOnly Property F42c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF42c2
            End Get
        End Property
        
        Public ReadOnly Property F43c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF43c1
            End Get
        End Property
        
        Public ReadOnly Property F43c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF43c2
            End Get
        End Property
        
        Public ReadOnly Property F44c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF44c1
            End Get
        End Property
        
        Public ReadOnly Property F44c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF44c2
            End Get
        End Property
        
        Public ReadOnly Property F45c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF45c1
            End Get
        End Property
        
        Public ReadOnly Property F45c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF45c2
            End Get
        End Property
        
        Public ReadOnly Property F46c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF46c1
            End Get
        End Property
        
        Public ReadOnly Property F46c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF46c2
            End Get
        End Property
        
        Public ReadOnly Property F47c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF47c1
            End Get
        End Property
        
        Public ReadOnly Property F47c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF47c2
            End Get
        End Property
        
        Public ReadOnly Property F48c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF48c1
            End Get
        End Property
        
        Public ReadOnly Property F48c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF48c2
            End Get
        End Property
        
        Public ReadOnly Property F49c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF49c1
            End Get
        End Property
        
        Public ReadOnly Property F49c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF49c2
            End Get
        End Property
        
        Public ReadOnly Property F51IvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcF51Iva
            End Get
        End Property
        
        Public ReadOnly Property F51Column() As System.Data.DataColumn
            Get
                Return Me.dcF51
            End Get
        End Property
        
        Public ReadOnly Property F52c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF52c1
            End Get
        End Property
        
        Public ReadOnly Property F52c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF52c2
            End Get
        End Property
        
        Public ReadOnly Property F53Column() As System.Data.DataColumn
            Get
                Return Me.dcF53
            End Get
        End Property
        
        Public ReadOnly Property F54Column() As System.Data.DataColumn
            Get
                Return Me.dcF54
            End Get
        End Property
        
        Public ReadOnly Property F55Column() As System.Data.DataColumn
            Get
                Return Me.dcF55
            End Get
        End Property
        
        Public ReadOnly Property F60OpOccColumn() As System.Data.DataColumn
            Get
                Return Me.dcF60OpOcc
            End Get
        End Property
        
        Public ReadOnly Property F60Column() As System.Data.DataColumn
            Get
                Return Me.dcF60
            End Get
        End Property
        
        Public ReadOnly Property F61Column() As System.Data.DataColumn
            Get
                Return Me.dcF61
            End Get
        End Property
        
        Public ReadOnly Property F62c1Column() As System.Data.DataColumn
            Get
                Return Me.dcF62c1
            End Get
        End Property
        
        Public ReadOnly Property F62c2Column() As System.Data.DataColumn
            Get
                Return Me.dcF62c2
            End Get
        End Property
        
        Public ReadOnly Property F70Column() As System.Data.DataColumn
            Get
                Return Me.dcF70
            End Get
        End Property
        
        Public ReadOnly Property F71Column() As System.Data.DataColumn
            Get
                Return Me.dcF71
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_017Row
            Get
                Return CType(Me.Rows(index),_IVA_017Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _IVA_017DataTable = CType(MyBase.Clone,_IVA_017DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_IVA_017Row() As _IVA_017Row
            Return CType(Me.NewRow,_IVA_017Row)
        End Function
        
        Public Sub Remove_IVA_017Row(ByVal row As _IVA_017Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_017Row(ByVal row As _IVA_017Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_017Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_017Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_017Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_IVA_017Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_017 As _IVA_017DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_017 = CType(Me.Table,_IVA_017DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.FLAGColumn), Me.dtIVA_017.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.FLAGColumn), value, Me.dtIVA_017.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.DatVarColumn), Me.dtIVA_017.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.DatVarColumn), value, Me.dtIVA_017.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.OraVarColumn), Me.dtIVA_017.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.OraVarColumn), value, Me.dtIVA_017.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.FlagEditColumn), Me.dtIVA_017.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.FlagEditColumn), value, Me.dtIVA_017.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.ChiavePadreColumn), Me.dtIVA_017.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.ChiavePadreColumn), value, Me.dtIVA_017.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.ChiaveCustomColumn), Me.dtIVA_017.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.ChiaveCustomColumn), value, Me.dtIVA_017.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.ForzaDatiColumn), Me.dtIVA_017.ForzaDatiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.ForzaDatiColumn), value, Me.dtIVA_017.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        
        Public Property CalcF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_017.CalcFColumn), Me.dtIVA_017.CalcFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.CalcFColumn), value, Me.dtIVA_017.CalcFColumn.ColumnName)
            End Set
        End Property
        
        Public Property F1Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1ImpColumn), Me.dtIVA_017.F1ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F1ImpColumn), value, Me.dtIVA_017.F1ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F1Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1ImpColumn), Me.dtIVA_017.F1ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F1Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1IvaColumn), Me.dtIVA_017.F1IvaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F1IvaColumn), value, Me.dtIVA_017.F1IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F1Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1IvaColumn), Me.dtIVA_017.F1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F2Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2ImpColumn), Me.dtIVA_017.F2ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F2ImpColumn), value, Me.dtIVA_017.F2ImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2ImpColumn), Me.dtIVA_017.F2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F2Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2IvaColumn), Me.dtIVA_017.F2IvaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F2IvaColumn), value, Me.dtIVA_017.F2IvaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F2Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2IvaColumn), Me.dtIVA_017.F2IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Shadows Property F3Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F3ImpColumn), Me.dtIVA_017.F3ImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dtIVA_017.F3ImpColumn), value, Me.dtIVA_017.F3ImpColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
