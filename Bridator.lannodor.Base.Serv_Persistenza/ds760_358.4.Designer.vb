Option Strict Off
Option Explicit On

Partial Public Class ds760_358
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_358Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property G38_RimFinaliArt93() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G38_RimFinaliArt93Column), Me.dt760_358.G38_RimFinaliArt93Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G38_RimFinaliArt93Column), value, Me.dt760_358.G38_RimFinaliArt93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt93(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G38_RimFinaliArt93Column), Me.dt760_358.G38_RimFinaliArt93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G38_RimFinaliArt94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G38_RimFinaliArt94Column), Me.dt760_358.G38_RimFinaliArt94Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G38_RimFinaliArt94Column), value, Me.dt760_358.G38_RimFinaliArt94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G38_RimFinaliArt94(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G38_RimFinaliArt94Column), Me.dt760_358.G38_RimFinaliArt94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Art167() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_358.G41_Art167Column), Me.dt760_358.G41_Art167Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_358.G41_Art167Column), value, Me.dt760_358.G41_Art167Column.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodIdEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G41_CodIdEstColumn), Me.dt760_358.G41_CodIdEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_358.G41_CodIdEstColumn), value, Me.dt760_358.G41_CodIdEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G41_CodEstColumn), Me.dt760_358.G41_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_358.G41_CodEstColumn), value, Me.dt760_358.G41_CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property G41_Periodo5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo5Column), Me.dt760_358.G41_Periodo5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_Periodo5Column), value, Me.dt760_358.G41_Periodo5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo5(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo5Column), Me.dt760_358.G41_Periodo5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo4Column), Me.dt760_358.G41_Periodo4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_Periodo4Column), value, Me.dt760_358.G41_Periodo4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo4Column), Me.dt760_358.G41_Periodo4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo3Column), Me.dt760_358.G41_Periodo3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_Periodo3Column), value, Me.dt760_358.G41_Periodo3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo3Column), Me.dt760_358.G41_Periodo3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo2Column), Me.dt760_358.G41_Periodo2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_Periodo2Column), value, Me.dt760_358.G41_Periodo2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo2Column), Me.dt760_358.G41_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_Periodo1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo1Column), Me.dt760_358.G41_Periodo1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_Periodo1Column), value, Me.dt760_358.G41_Periodo1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_Periodo1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_Periodo1Column), Me.dt760_358.G41_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNetta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaColumn), Me.dt760_358.G41_PerdNettaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_PerdNettaColumn), value, Me.dt760_358.G41_PerdNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNetta(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaColumn), Me.dt760_358.G41_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNettaRic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaRicColumn), Me.dt760_358.G41_PerdNettaRicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_PerdNettaRicColumn), value, Me.dt760_358.G41_PerdNettaRicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNettaRic(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaRicColumn), Me.dt760_358.G41_PerdNettaRicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_ReddImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_ReddImpColumn), Me.dt760_358.G41_ReddImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_ReddImpColumn), value, Me.dt760_358.G41_ReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_ReddImp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_ReddImpColumn), Me.dt760_358.G41_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNettaRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaResColumn), Me.dt760_358.G41_PerdNettaResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_PerdNettaResColumn), value, Me.dt760_358.G41_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNettaRes(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaResColumn), Me.dt760_358.G41_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_PerdNettaResTr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaResTrColumn), Me.dt760_358.G41_PerdNettaResTrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G41_PerdNettaResTrColumn), value, Me.dt760_358.G41_PerdNettaResTrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G41_PerdNettaResTr(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G41_PerdNettaResTrColumn), Me.dt760_358.G41_PerdNettaResTrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G41_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G41_CodFisColumn), Me.dt760_358.G41_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_358.G41_CodFisColumn), value, Me.dt760_358.G41_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_358.Sys_IdentityColumn), Me.dt760_358.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_358.Sys_IdentityColumn), value, Me.dt760_358.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_358.Sys_ProcessIdColumn), Me.dt760_358.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_358.Sys_ProcessIdColumn), value, Me.dt760_358.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_358.Sys_UserNumberColumn), Me.dt760_358.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Integer)(Me(Me.dt760_358.Sys_UserNumberColumn), value, Me.dt760_358.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimCod48() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod48Column), Me.dt760_358.G22_VarDimCod48Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_358.G22_VarDimCod48Column), value, Me.dt760_358.G22_VarDimCod48Column.ColumnName)
            End Set
        End Property
        
        Public Property G22_VarDimVal48() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal48Column), Me.dt760_358.G22_VarDimVal48Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_358.G22_VarDimVal48Column), value, Me.dt760_358.G22_VarDimVal48Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property G22_VarDimVal48(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal48Column), Me.dt760_358.G22_VarDimVal48Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property G22_VarDimCod49() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod49Column), Me.dt760_358.G22_VarDimCod49Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_358.G22_VarDimCod49Column), value, Me.dt760_358.G22_VarDimCod49Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
