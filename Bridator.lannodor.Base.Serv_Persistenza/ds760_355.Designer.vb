Option Strict Off
Option Explicit On

Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataTable "

    Partial Public Class _760_355DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

#Region " Column Variable Declarations "

        Private dcF55_VarDimCod92 As DataColumn
        Private dcF55_VarDimVal92 As DataColumn
        Private dcF55_VarDimCod93 As DataColumn
        Private dcF55_VarDimVal93 As DataColumn
        Private dcF55_VarDimCod94 As DataColumn
        Private dcF55_VarDimVal94 As DataColumn
        Private dcF31_VarAumCod51 As DataColumn
        Private dcF31_VarAumVal51 As DataColumn
        Private dcF55_VarDimCod51 As DataColumn
        Private dcF55_VarDimVal51 As DataColumn

#End Region

#Region " Column Property Accessor "
        Public ReadOnly Property F55_VarDimCod92Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod92
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal92Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal92
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod93Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod93
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal93Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal93
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod94Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod94
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal94Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal94
            End Get
        End Property
        Public ReadOnly Property F31_VarAumCod51Column() As DataColumn
            Get
                Return Me.dcF31_VarAumCod51
            End Get
        End Property
        Public ReadOnly Property F31_VarAumVal51Column() As DataColumn
            Get
                Return Me.dcF31_VarAumVal51
            End Get
        End Property
        Public ReadOnly Property F55_VarDimCod51Column() As DataColumn
            Get
                Return Me.dcF55_VarDimCod51
            End Get
        End Property
        Public ReadOnly Property F55_VarDimVal51Column() As DataColumn
            Get
                Return Me.dcF55_VarDimVal51
            End Get
        End Property

#End Region

#Region " Indexers "
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Default Public ReadOnly Property Item(ByVal index As Integer) As _760_355Row
            Get
                Return CType(Me.Rows(index), _760_355Row)
            End Get
        End Property
#End Region

#Region " Public Methods "
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _760_355DataTable = CType(MyBase.Clone, _760_355DataTable)

            cln.InitVars()

            Return cln
        End Function

        Public Function New_760_355Row() As _760_355Row
            Return CType(Me.NewRow, _760_355Row)
        End Function

        Public Sub Remove_760_355Row(ByVal row As _760_355Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_760_355Row(ByVal row As _760_355Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

#End Region

        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _760_355Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_760_355Row)
        End Function

        Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal ChiaveMov As String, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _760_355Row
            Return Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, ChiaveMov, Sys_ProcessId, Sys_UserNumber})
        End Function

    End Class

#End Region

#Region " Row "

    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Column Variable Declarations "

        Private dt760_355 As _760_355DataTable

#End Region

#Region " Constructors "
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)

            Me.dt760_355 = CType(Me.Table, _760_355DataTable)

        End Sub

#End Region

#Region " Column Property Accessors "

        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dt760_355.FLAGColumn), dt760_355.FLAGColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.FLAGColumn), Value, dt760_355.FLAGColumn.ColumnName)
            End Set

        End Property

        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dt760_355.ChiavePadreColumn), dt760_355.ChiavePadreColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.ChiavePadreColumn), Value, dt760_355.ChiavePadreColumn.ColumnName)
            End Set

        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dt760_355.ChiaveCustomColumn), dt760_355.ChiaveCustomColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.ChiaveCustomColumn), Value, dt760_355.ChiaveCustomColumn.ColumnName)
            End Set

        End Property

        Public Property ChiaveMov() As String
            Get
                Return GetFieldString(Me(dt760_355.ChiaveMovColumn), dt760_355.ChiaveMovColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.ChiaveMovColumn), Value, dt760_355.ChiaveMovColumn.ColumnName)
            End Set

        End Property

        Public Property F1Codif() As String
            Get
                Return GetFieldString(Me(dt760_355.F1CodifColumn), dt760_355.F1CodifColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.F1CodifColumn), Value, dt760_355.F1CodifColumn.ColumnName)
            End Set

        End Property

        Public Property F1_CausaEsclStudi() As Short
            Get
                Return GetFieldShort(Me(dt760_355.F1_CausaEsclStudiColumn), dt760_355.F1_CausaEsclStudiColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                SetField(Me(dt760_355.F1_CausaEsclStudiColumn), Value, dt760_355.F1_CausaEsclStudiColumn.ColumnName)
            End Set

        End Property

        Public Property F2_ImpScritCont() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F2_ImpScritContColumn), dt760_355.F2_ImpScritContColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F2_ImpScritContColumn), Value, dt760_355.F2_ImpScritContColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F2_ImpScritCont(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F2_ImpScritContColumn), dt760_355.F2_ImpScritContColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F3_IAS() As String
            Get
                Return GetFieldString(Me(dt760_355.F3_IASColumn), dt760_355.F3_IASColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.F3_IASColumn), Value, dt760_355.F3_IASColumn.ColumnName)
            End Set

        End Property

        Public Property F3_Rim() As String
            Get
                Return GetFieldString(Me(dt760_355.F3_RimColumn), dt760_355.F3_RimColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.F3_RimColumn), Value, dt760_355.F3_RimColumn.ColumnName)
            End Set

        End Property

        Public Property F3_Ope() As String
            Get
                Return GetFieldString(Me(dt760_355.F3_OpeColumn), dt760_355.F3_OpeColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                SetField(Me(dt760_355.F3_OpeColumn), Value, dt760_355.F3_OpeColumn.ColumnName)
            End Set

        End Property

        Public Property F4_UtileEserc() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F4_UtileEsercColumn), dt760_355.F4_UtileEsercColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F4_UtileEsercColumn), Value, dt760_355.F4_UtileEsercColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F4_UtileEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F4_UtileEsercColumn), dt760_355.F4_UtileEsercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F5_PerditaEserc() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F5_PerditaEsercColumn), dt760_355.F5_PerditaEsercColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F5_PerditaEsercColumn), Value, dt760_355.F5_PerditaEsercColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F5_PerditaEserc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F5_PerditaEsercColumn), dt760_355.F5_PerditaEsercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F6_CompPos_AmmortUni() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_AmmortUniColumn), dt760_355.F6_CompPos_AmmortUniColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F6_CompPos_AmmortUniColumn), Value, dt760_355.F6_CompPos_AmmortUniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F6_CompPos_AmmortUni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_AmmortUniColumn), dt760_355.F6_CompPos_AmmortUniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F6_CompPos_RettifUni() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_RettifUniColumn), dt760_355.F6_CompPos_RettifUniColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F6_CompPos_RettifUniColumn), Value, dt760_355.F6_CompPos_RettifUniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F6_CompPos_RettifUni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_RettifUniColumn), dt760_355.F6_CompPos_RettifUniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F6_CompPos_AccantUni() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_AccantUniColumn), dt760_355.F6_CompPos_AccantUniColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F6_CompPos_AccantUniColumn), Value, dt760_355.F6_CompPos_AccantUniColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F6_CompPos_AccantUni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_AccantUniColumn), dt760_355.F6_CompPos_AccantUniColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F6_CompPos_TotUnico() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_TotUnicoColumn), dt760_355.F6_CompPos_TotUnicoColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F6_CompPos_TotUnicoColumn), Value, dt760_355.F6_CompPos_TotUnicoColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F6_CompPos_TotUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F6_CompPos_TotUnicoColumn), dt760_355.F6_CompPos_TotUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F7_PlusvAut_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F7_PlusvAut_c1Column), dt760_355.F7_PlusvAut_c1Column.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F7_PlusvAut_c1Column), Value, dt760_355.F7_PlusvAut_c1Column.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F7_PlusvAut_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F7_PlusvAut_c1Column), dt760_355.F7_PlusvAut_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F7_PlusvAut() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F7_PlusvAutColumn), dt760_355.F7_PlusvAutColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F7_PlusvAutColumn), Value, dt760_355.F7_PlusvAutColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F7_PlusvAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F7_PlusvAutColumn), dt760_355.F7_PlusvAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F8_ContrAut() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F8_ContrAutColumn), dt760_355.F8_ContrAutColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F8_ContrAutColumn), Value, dt760_355.F8_ContrAutColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F8_ContrAut(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F8_ContrAutColumn), dt760_355.F8_ContrAutColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F9_RedDetTOT() As Long
            Get
                Return GetFieldlong(Me(dt760_355.F9_RedDetTOTColumn), dt760_355.F9_RedDetTOTColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(dt760_355.F9_RedDetTOTColumn), Value, dt760_355.F9_RedDetTOTColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property F9_RedDetTOT(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_355.F9_RedDetTOTColumn), dt760_355.F9_RedDetTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " Relazioni "
#End Region

    End Class

#End Region

End Class
