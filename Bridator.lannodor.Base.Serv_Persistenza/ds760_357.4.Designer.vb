Option Strict Off
Option Explicit On

Partial Public Class ds760_357
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_357Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property F130_CodEst() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F130_CodEstColumn), Me.dt760_357.F130_CodEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_CodEstColumn), value, Me.dt760_357.F130_CodEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property F130_Periodo5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo5Column), Me.dt760_357.F130_Periodo5Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_Periodo5Column), value, Me.dt760_357.F130_Periodo5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo5([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo5Column), Me.dt760_357.F130_Periodo5Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_Periodo4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo4Column), Me.dt760_357.F130_Periodo4Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_Periodo4Column), value, Me.dt760_357.F130_Periodo4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo4([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo4Column), Me.dt760_357.F130_Periodo4Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_Periodo3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo3Column), Me.dt760_357.F130_Periodo3Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_Periodo3Column), value, Me.dt760_357.F130_Periodo3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo3([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo3Column), Me.dt760_357.F130_Periodo3Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_Periodo2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo2Column), Me.dt760_357.F130_Periodo2Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_Periodo2Column), value, Me.dt760_357.F130_Periodo2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo2([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo2Column), Me.dt760_357.F130_Periodo2Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_Periodo1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo1Column), Me.dt760_357.F130_Periodo1Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_Periodo1Column), value, Me.dt760_357.F130_Periodo1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo1([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_Periodo1Column), Me.dt760_357.F130_Periodo1Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_PerdNetta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaColumn), Me.dt760_357.F130_PerdNettaColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_PerdNettaColumn), value, Me.dt760_357.F130_PerdNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNetta([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaColumn), Me.dt760_357.F130_PerdNettaColumn.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_PerdNettaRic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaRicColumn), Me.dt760_357.F130_PerdNettaRicColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_PerdNettaRicColumn), value, Me.dt760_357.F130_PerdNettaRicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNettaRic([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaRicColumn), Me.dt760_357.F130_PerdNettaRicColumn.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_ReddImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_ReddImpColumn), Me.dt760_357.F130_ReddImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_ReddImpColumn), value, Me.dt760_357.F130_ReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_ReddImp([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_ReddImpColumn), Me.dt760_357.F130_ReddImpColumn.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_PerdNettaRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaResColumn), Me.dt760_357.F130_PerdNettaResColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_PerdNettaResColumn), value, Me.dt760_357.F130_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNettaRes([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaResColumn), Me.dt760_357.F130_PerdNettaResColumn.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_PerdNettaResTr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaResTrColumn), Me.dt760_357.F130_PerdNettaResTrColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_PerdNettaResTrColumn), value, Me.dt760_357.F130_PerdNettaResTrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNettaResTr([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F130_PerdNettaResTrColumn), Me.dt760_357.F130_PerdNettaResTrColumn.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F130_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F130_CodFisColumn), Me.dt760_357.F130_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F130_CodFisColumn), value, Me.dt760_357.F130_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property F31_VarAumCod69() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F31_VarAumCod69Column), Me.dt760_357.F31_VarAumCod69Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F31_VarAumCod69Column), value, Me.dt760_357.F31_VarAumCod69Column.ColumnName)
            End Set
        End Property
        
        Public Property F31_VarAumVal69() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F31_VarAumVal69Column), Me.dt760_357.F31_VarAumVal69Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F31_VarAumVal69Column), value, Me.dt760_357.F31_VarAumVal69Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F31_VarAumVal69([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F31_VarAumVal69Column), Me.dt760_357.F31_VarAumVal69Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F55_VarDimCod86() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod86Column), Me.dt760_357.F55_VarDimCod86Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod86Column), value, Me.dt760_357.F55_VarDimCod86Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal86() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal86Column), Me.dt760_357.F55_VarDimVal86Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal86Column), value, Me.dt760_357.F55_VarDimVal86Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal86([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal86Column), Me.dt760_357.F55_VarDimVal86Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F55_VarDimCod88() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod88Column), Me.dt760_357.F55_VarDimCod88Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod88Column), value, Me.dt760_357.F55_VarDimCod88Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal88() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal88Column), Me.dt760_357.F55_VarDimVal88Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal88Column), value, Me.dt760_357.F55_VarDimVal88Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal88([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal88Column), Me.dt760_357.F55_VarDimVal88Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property F55_VarDimCod89() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_357.F55_VarDimCod89Column), Me.dt760_357.F55_VarDimCod89Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimCod89Column), value, Me.dt760_357.F55_VarDimCod89Column.ColumnName)
            End Set
        End Property
        
        Public Property F55_VarDimVal89() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal89Column), Me.dt760_357.F55_VarDimVal89Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.F55_VarDimVal89Column), value, Me.dt760_357.F55_VarDimVal89Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F55_VarDimVal89([bolNegative] as Boolean) As Long
            Get
        		Return Me.GetFieldlong(Me(Me.dt760_357.F55_VarDimVal89Column), Me.dt760_357.F55_VarDimVal89Column.ColumnName, [bolNegative])        
            End Get
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_357.Sys_IdentityColumn), Me.dt760_357.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_357.Sys_IdentityColumn), value, Me.dt760_357.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
