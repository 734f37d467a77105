Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System.Xml.Serialization

Partial Public Class ds760_034
    Inherits DataSetBase

    
    Partial Public Class _760_034DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property I_Q22S_Ris_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q22S_Ris_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_T2S_CompColumn() As DataColumn
            Get
                Return Me.dcI_T2S_Comp
            End Get
        End Property
        
        Public ReadOnly Property SalIVAFEColumn() As DataColumn
            Get
                Return Me.dcSalIVAFE
            End Get
        End Property
        
        Public ReadOnly Property Ac1IVAFEColumn() As DataColumn
            Get
                Return Me.dcAc1IVAFE
            End Get
        End Property
        
        Public ReadOnly Property SalIVIEColumn() As DataColumn
            Get
                Return Me.dcSalIVIE
            End Get
        End Property
        
        Public ReadOnly Property Ac1IVIEColumn() As DataColumn
            Get
                Return Me.dcAc1IVIE
            End Get
        End Property
        
        Public ReadOnly Property Ac2IVAFEColumn() As DataColumn
            Get
                Return Me.dcAc2IVAFE
            End Get
        End Property
        
        Public ReadOnly Property Ac2IVIEColumn() As DataColumn
            Get
                Return Me.dcAc2IVIE
            End Get
        End Property
        
        Public ReadOnly Property I_SalIVAFEColumn() As DataColumn
            Get
                Return Me.dcI_SalIVAFE
            End Get
        End Property
        
        Public ReadOnly Property I_Ac1IVAFEColumn() As DataColumn
            Get
                Return Me.dcI_Ac1IVAFE
            End Get
        End Property
        
        Public ReadOnly Property I_SalIVIEColumn() As DataColumn
            Get
                Return Me.dcI_SalIVIE
            End Get
        End Property
        
        Public ReadOnly Property I_Ac1IVIEColumn() As DataColumn
            Get
                Return Me.dcI_Ac1IVIE
            End Get
        End Property
        
        Public ReadOnly Property I_Ac2IVAFEColumn() As DataColumn
            Get
                Return Me.dcI_Ac2IVAFE
            End Get
        End Property
        
        Public ReadOnly Property I_Ac2IVIEColumn() As DataColumn
            Get
                Return Me.dcI_Ac2IVIE
            End Get
        End Property
        
        Public ReadOnly Property ImpSosT105_2Column() As DataColumn
            Get
                Return Me.dcImpSosT105_2
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosT105_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosT105_2
            End Get
        End Property
        
        Public ReadOnly Property TotIRataT_2Column() As DataColumn
            Get
                Return Me.dcTotIRataT_2
            End Get
        End Property
        
        Public ReadOnly Property I_TotIRataT_2Column() As DataColumn
            Get
                Return Me.dcI_TotIRataT_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosMRataI_2Column() As DataColumn
            Get
                Return Me.dcImpSosMRataI_2
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosMRataI_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosMRataI_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ110Column() As DataColumn
            Get
                Return Me.dcImpSosQ110
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ110Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ110
            End Get
        End Property
        
        Public ReadOnly Property Q102S_CompColumn() As DataColumn
            Get
                Return Me.dcQ102S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q15S_CompColumn() As DataColumn
            Get
                Return Me.dcQ15S_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_Q102S_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q102S_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_Q15S_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q15S_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q102E_CompColumn() As DataColumn
            Get
                Return Me.dcQ102E_Comp
            End Get
        End Property
        
        Public ReadOnly Property Q15E_CompColumn() As DataColumn
            Get
                Return Me.dcQ15E_Comp
            End Get
        End Property
        
        Public ReadOnly Property IVAFEE_CompColumn() As DataColumn
            Get
                Return Me.dcIVAFEE_Comp
            End Get
        End Property
        
        Public ReadOnly Property IVIEE_CompColumn() As DataColumn
            Get
                Return Me.dcIVIEE_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_Q102E_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q102E_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_Q15E_CompColumn() As DataColumn
            Get
                Return Me.dcI_Q15E_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_IVAFEE_CompColumn() As DataColumn
            Get
                Return Me.dcI_IVAFEE_Comp
            End Get
        End Property
        
        Public ReadOnly Property I_IVIEE_CompColumn() As DataColumn
            Get
                Return Me.dcI_IVIEE_Comp
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ58IIRataColumn() As DataColumn
            Get
                Return Me.dcImpSosQ58IIRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ58IRata_2Column() As DataColumn
            Get
                Return Me.dcImpSosQ58IRata_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ60IIRataColumn() As DataColumn
            Get
                Return Me.dcImpSosQ60IIRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ60IRata_2Column() As DataColumn
            Get
                Return Me.dcImpSosQ60IRata_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ61IIRataColumn() As DataColumn
            Get
                Return Me.dcImpSosQ61IIRata
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ61IRata_2Column() As DataColumn
            Get
                Return Me.dcImpSosQ61IRata_2
            End Get
        End Property
        
        Public ReadOnly Property ImpSosQ100Column() As DataColumn
            Get
                Return Me.dcImpSosQ100
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ58IIRataColumn() As DataColumn
            Get
                Return Me.dcI_ImpSosQ58IIRata
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ58IRata_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ58IRata_2
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ60IIRataColumn() As DataColumn
            Get
                Return Me.dcI_ImpSosQ60IIRata
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ60IRata_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ60IRata_2
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ61IIRataColumn() As DataColumn
            Get
                Return Me.dcI_ImpSosQ61IIRata
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ61IRata_2Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ61IRata_2
            End Get
        End Property
        
        Public ReadOnly Property I_ImpSosQ100Column() As DataColumn
            Get
                Return Me.dcI_ImpSosQ100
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
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _760_034Row
            Get
                Return CType(Me.Rows(index),_760_034Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_034DataTable = CType(MyBase.Clone,_760_034DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_760_034Row() As _760_034Row
            Return CType(Me.NewRow,_760_034Row)
        End Function
        
        Public Sub Remove_760_034Row(ByVal row As _760_034Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_034Row(ByVal row As _760_034Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_034Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_034Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _760_034Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}),_760_034Row)
        End Function
    End Class
    
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _760_034Row
        Inherits DataRowBase
        
        Private dt760_034 As _760_034DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_034 = CType(Me.Table,_760_034DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.FLAGColumn), Me.dt760_034.FLAGColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.FLAGColumn), value, Me.dt760_034.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.DatVarColumn), Me.dt760_034.DatVarColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.DatVarColumn), value, Me.dt760_034.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.OraVarColumn), Me.dt760_034.OraVarColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.OraVarColumn), value, Me.dt760_034.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.FlagEditColumn), Me.dt760_034.FlagEditColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.FlagEditColumn), value, Me.dt760_034.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.ChiavePadreColumn), Me.dt760_034.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.ChiavePadreColumn), value, Me.dt760_034.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.ChiaveCustomColumn), Me.dt760_034.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.ChiaveCustomColumn), value, Me.dt760_034.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property DicOrig() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.DicOrigColumn), Me.dt760_034.DicOrigColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.DicOrigColumn), value, Me.dt760_034.DicOrigColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_X() As Short
            Get
                Return MyClass.GetFieldShort(Me(Me.dt760_034.Calc_XColumn), Me.dt760_034.Calc_XColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox( String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_X della tabella 760_034", value.ToString))
                Else
                    Call MyClass.SetField(Me(Me.dt760_034.Calc_XColumn), value, Me.dt760_034.Calc_XColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property DataVer() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.DataVerColumn), Me.dt760_034.DataVerColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.DataVerColumn), value, Me.dt760_034.DataVerColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumVer() As String
            Get
                Return MyClass.GetFieldString(Me(Me.dt760_034.NumVerColumn), Me.dt760_034.NumVerColumn.ColumnName)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.NumVerColumn), value, Me.dt760_034.NumVerColumn.ColumnName)
            End Set
        End Property
        
        Public Property SalIrpeg() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.SalIrpegColumn), Me.dt760_034.SalIrpegColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.SalIrpegColumn), value, Me.dt760_034.SalIrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SalIrpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.SalIrpegColumn), Me.dt760_034.SalIrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        
        Public Property SalIrap() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.SalIrapColumn), Me.dt760_034.SalIrapColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.SalIrapColumn), value, Me.dt760_034.SalIrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SalIrap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.SalIrapColumn), Me.dt760_034.SalIrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1Irpeg() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.Ac1IrpegColumn), Me.dt760_034.Ac1IrpegColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.Ac1IrpegColumn), value, Me.dt760_034.Ac1IrpegColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1Irpeg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.Ac1IrpegColumn), Me.dt760_034.Ac1IrpegColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Ac1Irap() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.Ac1IrapColumn), Me.dt760_034.Ac1IrapColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.Ac1IrapColumn), value, Me.dt760_034.Ac1IrapColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Ac1Irap(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.Ac1IrapColumn), Me.dt760_034.Ac1IrapColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ImpSosAgr() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.ImpSosAgrColumn), Me.dt760_034.ImpSosAgrColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.ImpSosAgrColumn), value, Me.dt760_034.ImpSosAgrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ImpSosAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.ImpSosAgrColumn), Me.dt760_034.ImpSosAgrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccVersTS() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.EccVersTSColumn), Me.dt760_034.EccVersTSColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.EccVersTSColumn), value, Me.dt760_034.EccVersTSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccVersTS(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.EccVersTSColumn), Me.dt760_034.EccVersTSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EccAgrRU() As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.EccAgrRUColumn), Me.dt760_034.EccAgrRUColumn.ColumnName, False)
            End Get
            Set
                Call MyClass.SetField(Me(Me.dt760_034.EccAgrRUColumn), value, Me.dt760_034.EccAgrRUColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EccAgrRU(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyClass.GetFieldDec(Me(Me.dt760_034.EccAgrRUColumn), Me.dt760_034.EccAgrRUColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
