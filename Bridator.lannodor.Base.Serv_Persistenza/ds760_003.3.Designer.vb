Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Partial Public Class ds760_003
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _760_003DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        Private dcVarDimCod91 As DataColumn
        Private dcVarDimVal91 As DataColumn
        Private dcVarDimCod92 As DataColumn
        Private dcVarDimVal92 As DataColumn
        Private dcVarDimCod93 As DataColumn
        Private dcVarDimVal93 As DataColumn
        Private dcVarDimCod94 As DataColumn
        Private dcVarDimVal94 As DataColumn
        Private dcVarAumCod70 As DataColumn
        Private dcVarAumVal70 As DataColumn
        Private dcVarAumCod71 As DataColumn
        Private dcVarAumVal71 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn
        
        Public ReadOnly Property VarDimCod91Column() As DataColumn
            Get
                Return Me.dcVarDimCod91
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal91Column() As DataColumn
            Get
                Return Me.dcVarDimVal91
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod92Column() As DataColumn
            Get
                Return Me.dcVarDimCod92
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal92Column() As DataColumn
            Get
                Return Me.dcVarDimVal92
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod93Column() As DataColumn
            Get
                Return Me.dcVarDimCod93
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal93Column() As DataColumn
            Get
                Return Me.dcVarDimVal93
            End Get
        End Property
        
        Public ReadOnly Property VarDimCod94Column() As DataColumn
            Get
                Return Me.dcVarDimCod94
            End Get
        End Property
        
        Public ReadOnly Property VarDimVal94Column() As DataColumn
            Get
                Return Me.dcVarDimVal94
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod70Column() As DataColumn
            Get
                Return Me.dcVarAumCod70
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal70Column() As DataColumn
            Get
                Return Me.dcVarAumVal70
            End Get
        End Property
        
        Public ReadOnly Property VarAumCod71Column() As DataColumn
            Get
                Return Me.dcVarAumCod71
            End Get
        End Property
        
        Public ReadOnly Property VarAumVal71Column() As DataColumn
            Get
                Return Me.dcVarAumVal71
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
        
        Public Overrides Function Clone() As DataTable
            Dim dt As _760_003DataTable = CType(MyBase.Clone, _760_003DataTable)
            dt.InitVars
            Return dt
        End Function
        
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_003Row
            Get
                Return CType(Me.Rows(index),_760_003Row)
            End Get
        End Property
        
        Public Function New_760_003Row() As _760_003Row
            Return CType(Me.NewRow,_760_003Row)
        End Function
        
        Public Sub Remove_760_003Row(row As _760_003Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_760_003Row(row As _760_003Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
            Return New _760_003Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_003Row)
        End Function
        
		Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, ChiaveMov As String, Sys_NumArc As String) As _760_003Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_NumArc}),_760_003Row)
        End Function
        
    End Class
    
    Partial Public Class _760_003Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
		
		Private dt760_003 As _760_003DataTable
		
		Friend Sub New(rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dt760_003 = CType(Me.Table, _760_003DataTable)
        End Sub
		
        Public Property FLAG() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.FLAGColumn),Me.dt760_003.FLAGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.FLAGColumn),value,Me.dt760_003.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.DatVarColumn),Me.dt760_003.DatVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.DatVarColumn),value,Me.dt760_003.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.OraVarColumn),Me.dt760_003.OraVarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.OraVarColumn),value,Me.dt760_003.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.FlagEditColumn),Me.dt760_003.FlagEditColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.FlagEditColumn),value,Me.dt760_003.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.ChiavePadreColumn),Me.dt760_003.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ChiavePadreColumn),value,Me.dt760_003.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.ChiaveCustomColumn),Me.dt760_003.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ChiaveCustomColumn),value,Me.dt760_003.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveMov() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.ChiaveMovColumn),Me.dt760_003.ChiaveMovColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ChiaveMovColumn),value,Me.dt760_003.ChiaveMovColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.ProvenienzaColumn),Me.dt760_003.ProvenienzaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ProvenienzaColumn),value,Me.dt760_003.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Calc_F() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.Calc_FColumn),Me.dt760_003.Calc_FColumn.ColumnName)
            End Get
            Set
                If ("0|1".Contains(value.ToString()) = false) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calc_F della tabella 760_003", value.ToString))
                Else
                    Me.SetField(Me(Me.dt760_003.Calc_FColumn),value,Me.dt760_003.Calc_FColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property UtileLordo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.UtileLordoColumn),Me.dt760_003.UtileLordoColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.UtileLordoColumn),value,Me.dt760_003.UtileLordoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtileLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.UtileLordoColumn),Me.dt760_003.UtileLordoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerditaLordo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.PerditaLordoColumn),Me.dt760_003.PerditaLordoColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.PerditaLordoColumn),value,Me.dt760_003.PerditaLordoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaLordo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.PerditaLordoColumn),Me.dt760_003.PerditaLordoColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property UtileEserc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtileEsercColumn),Me.dt760_003.UtileEsercColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.UtileEsercColumn),value,Me.dt760_003.UtileEsercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property UtileEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.UtileEsercColumn),Me.dt760_003.UtileEsercColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property PerditaEserc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PerditaEsercColumn),Me.dt760_003.PerditaEsercColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.PerditaEsercColumn),value,Me.dt760_003.PerditaEsercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PerditaEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.PerditaEsercColumn),Me.dt760_003.PerditaEsercColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property IAS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.IASColumn),Me.dt760_003.IASColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IASColumn),value,Me.dt760_003.IASColumn.ColumnName)
            End Set
        End Property
        
        Public Property Rim() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.RimColumn),Me.dt760_003.RimColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RimColumn),value,Me.dt760_003.RimColumn.ColumnName)
            End Set
        End Property
        
        Public Property Ope() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.OpeColumn),Me.dt760_003.OpeColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.OpeColumn),value,Me.dt760_003.OpeColumn.ColumnName)
            End Set
        End Property
        
        Public Property BarArt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.BarArtColumn),Me.dt760_003.BarArtColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.BarArtColumn),value,Me.dt760_003.BarArtColumn.ColumnName)
            End Set
        End Property
        
        Public Property Att1094() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.Att1094Column),Me.dt760_003.Att1094Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.Att1094Column),value,Me.dt760_003.Att1094Column.ColumnName)
            End Set
        End Property
        
        Public Property AssFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.AssFiscColumn),Me.dt760_003.AssFiscColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.AssFiscColumn),value,Me.dt760_003.AssFiscColumn.ColumnName)
            End Set
        End Property
        
        Public Property QuotaImpresa() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.QuotaImpresaColumn),Me.dt760_003.QuotaImpresaColumn.ColumnName,false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.QuotaImpresaColumn),value,Me.dt760_003.QuotaImpresaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property QuotaImpresa(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_003.QuotaImpresaColumn),Me.dt760_003.QuotaImpresaColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property AzCong() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.AzCongColumn),Me.dt760_003.AzCongColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.AzCongColumn),value,Me.dt760_003.AzCongColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpFam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.ImpFamColumn),Me.dt760_003.ImpFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.ImpFamColumn),value,Me.dt760_003.ImpFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property RientroLav() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.RientroLavColumn),Me.dt760_003.RientroLavColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RientroLavColumn),value,Me.dt760_003.RientroLavColumn.ColumnName)
            End Set
        End Property
        
        Public Property RegContrSucc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.RegContrSuccColumn),Me.dt760_003.RegContrSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RegContrSuccColumn),value,Me.dt760_003.RegContrSuccColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
