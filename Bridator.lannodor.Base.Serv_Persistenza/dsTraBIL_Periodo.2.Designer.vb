Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Periodo
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_004DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        
        Implements System.Collections.IEnumerable
        
        Public Function New_BIL_004Row() As _BIL_004Row
            Return CType(Me.NewRow,_BIL_004Row)
        End Function
        
        Public Sub Remove_BIL_004Row(ByVal row As _BIL_004Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_BIL_004Row(ByVal row As _BIL_004Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _BIL_004Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_BIL_004Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_Identity As Integer) As _BIL_004Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_Identity}),_BIL_004Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _BIL_004Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtBIL_004 As _BIL_004DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtBIL_004 = CType(Me.Table,_BIL_004DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.FLAGColumn), dtBIL_004.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.FLAGColumn), value, dtBIL_004.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.DatVarColumn), dtBIL_004.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.DatVarColumn), value, dtBIL_004.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.OraVarColumn), dtBIL_004.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.OraVarColumn), value, dtBIL_004.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.FlagEditColumn), dtBIL_004.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.FlagEditColumn), value, dtBIL_004.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.ChiavePadreColumn), dtBIL_004.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.ChiavePadreColumn), value, dtBIL_004.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataCloseBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.DataCloseBilColumn), dtBIL_004.DataCloseBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.DataCloseBilColumn), value, dtBIL_004.DataCloseBilColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataOpenBil() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.DataOpenBilColumn), dtBIL_004.DataOpenBilColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.DataOpenBilColumn), value, dtBIL_004.DataOpenBilColumn.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoCorrente() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.PeriodoCorrenteColumn), dtBIL_004.PeriodoCorrenteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.PeriodoCorrenteColumn), value, dtBIL_004.PeriodoCorrenteColumn.ColumnName)
            End Set
        End Property
        
        Public Property Simulazione() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.SimulazioneColumn), dtBIL_004.SimulazioneColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.SimulazioneColumn), value, dtBIL_004.SimulazioneColumn.ColumnName)
            End Set
        End Property
        
        Public Property PeriodoChiuso() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.PeriodoChiusoColumn), dtBIL_004.PeriodoChiusoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.PeriodoChiusoColumn), value, dtBIL_004.PeriodoChiusoColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoBilancio() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_004.TipoBilancioColumn), dtBIL_004.TipoBilancioColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.TipoBilancioColumn), value, dtBIL_004.TipoBilancioColumn.ColumnName)
            End Set
        End Property
        
        Public Property TipoNI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_004.TipoNIColumn), dtBIL_004.TipoNIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.TipoNIColumn), value, dtBIL_004.TipoNIColumn.ColumnName)
            End Set
        End Property
        
        Public Property Consorzi() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.ConsorziColumn), dtBIL_004.ConsorziColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.ConsorziColumn), value, dtBIL_004.ConsorziColumn.ColumnName)
            End Set
        End Property
        
        Public Property LinguaDocumenti() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtBIL_004.LinguaDocumentiColumn), dtBIL_004.LinguaDocumentiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.LinguaDocumentiColumn), value, dtBIL_004.LinguaDocumentiColumn.ColumnName)
            End Set
        End Property
        
        Public Property RipCEE() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.RipCEEColumn), dtBIL_004.RipCEEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.RipCEEColumn), value, dtBIL_004.RipCEEColumn.ColumnName)
            End Set
        End Property
        
        Public Property RipCons() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_004.RipConsColumn), dtBIL_004.RipConsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.RipConsColumn), value, dtBIL_004.RipConsColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtBIL_004.Sys_IdentityColumn), dtBIL_004.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_004.Sys_IdentityColumn), value, dtBIL_004.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property _BIL_001RowParent() As _BIL_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("BIL_001BIL_004")),_BIL_001Row)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("BIL_001BIL_004"))
            End Set
        End Property
    End Class
    
End Class
