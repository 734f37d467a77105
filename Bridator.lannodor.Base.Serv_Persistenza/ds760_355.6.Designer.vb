Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_355
    Inherits DataSetBase
    
    Partial Public Class _760_355Row
        Inherits DataRowBase
        
        Public Property F130_Periodo2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_Periodo2Column), Me.dt760_355.F130_Periodo2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_Periodo2Column), value, Me.dt760_355.F130_Periodo2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_Periodo2Column), Me.dt760_355.F130_Periodo2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_Periodo1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_Periodo1Column), Me.dt760_355.F130_Periodo1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_Periodo1Column), value, Me.dt760_355.F130_Periodo1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_Periodo1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_Periodo1Column), Me.dt760_355.F130_Periodo1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_PerdNetta() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaColumn), Me.dt760_355.F130_PerdNettaColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_PerdNettaColumn), value, Me.dt760_355.F130_PerdNettaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaColumn), Me.dt760_355.F130_PerdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_PerdNettaRic() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaRicColumn), Me.dt760_355.F130_PerdNettaRicColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_PerdNettaRicColumn), value, Me.dt760_355.F130_PerdNettaRicColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNettaRic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaRicColumn), Me.dt760_355.F130_PerdNettaRicColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_ReddImp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_ReddImpColumn), Me.dt760_355.F130_ReddImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_ReddImpColumn), value, Me.dt760_355.F130_ReddImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_ReddImpColumn), Me.dt760_355.F130_ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_PerdNettaRes() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaResColumn), Me.dt760_355.F130_PerdNettaResColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_PerdNettaResColumn), value, Me.dt760_355.F130_PerdNettaResColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNettaRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaResColumn), Me.dt760_355.F130_PerdNettaResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_PerdNettaResTr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaResTrColumn), Me.dt760_355.F130_PerdNettaResTrColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_PerdNettaResTrColumn), value, Me.dt760_355.F130_PerdNettaResTrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F130_PerdNettaResTr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F130_PerdNettaResTrColumn), Me.dt760_355.F130_PerdNettaResTrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F130_CodFis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F130_CodFisColumn), Me.dt760_355.F130_CodFisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F130_CodFisColumn), value, Me.dt760_355.F130_CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property F140_Anno_1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_1Column), Me.dt760_355.F140_Anno_1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_1Column), value, Me.dt760_355.F140_Anno_1Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_1Column), Me.dt760_355.F140_Valore_1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_1Column), value, Me.dt760_355.F140_Valore_1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F140_Valore_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_1Column), Me.dt760_355.F140_Valore_1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F140_Anno_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_2Column), Me.dt760_355.F140_Anno_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_2Column), value, Me.dt760_355.F140_Anno_2Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_2Column), Me.dt760_355.F140_Valore_2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_2Column), value, Me.dt760_355.F140_Valore_2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F140_Valore_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_2Column), Me.dt760_355.F140_Valore_2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F140_Anno_3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_3Column), Me.dt760_355.F140_Anno_3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_3Column), value, Me.dt760_355.F140_Anno_3Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_3Column), Me.dt760_355.F140_Valore_3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_3Column), value, Me.dt760_355.F140_Valore_3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F140_Valore_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_3Column), Me.dt760_355.F140_Valore_3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F140_Anno_4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_4Column), Me.dt760_355.F140_Anno_4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_4Column), value, Me.dt760_355.F140_Anno_4Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_4Column), Me.dt760_355.F140_Valore_4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_4Column), value, Me.dt760_355.F140_Valore_4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F140_Valore_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_4Column), Me.dt760_355.F140_Valore_4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F140_Anno_5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_5Column), Me.dt760_355.F140_Anno_5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_5Column), value, Me.dt760_355.F140_Anno_5Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_5Column), Me.dt760_355.F140_Valore_5Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_5Column), value, Me.dt760_355.F140_Valore_5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F140_Valore_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_5Column), Me.dt760_355.F140_Valore_5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F140_Anno_6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_6Column), Me.dt760_355.F140_Anno_6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_6Column), value, Me.dt760_355.F140_Anno_6Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_6Column), Me.dt760_355.F140_Valore_6Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_6Column), value, Me.dt760_355.F140_Valore_6Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F140_Valore_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_6Column), Me.dt760_355.F140_Valore_6Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F140_Anno_7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_355.F140_Anno_7Column), Me.dt760_355.F140_Anno_7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Anno_7Column), value, Me.dt760_355.F140_Anno_7Column.ColumnName)
            End Set
        End Property
        
        Public Property F140_Valore_7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_355.F140_Valore_7Column), Me.dt760_355.F140_Valore_7Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_355.F140_Valore_7Column), value, Me.dt760_355.F140_Valore_7Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
