Partial Public Class ds760_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property FC22(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC22Column), Me.dt760_103.FC22Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC23() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC23Column), Me.dt760_103.FC23Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC23Column), value, Me.dt760_103.FC23Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC23(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC23Column), Me.dt760_103.FC23Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24AltreSp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24AltreSpColumn), Me.dt760_103.FC24AltreSpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC24AltreSpColumn), value, Me.dt760_103.FC24AltreSpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24AltreSp(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24AltreSpColumn), Me.dt760_103.FC24AltreSpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24c1Column), Me.dt760_103.FC24c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC24c1Column), value, Me.dt760_103.FC24c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24c1Column), Me.dt760_103.FC24c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24c2Column), Me.dt760_103.FC24c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC24c2Column), value, Me.dt760_103.FC24c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24c2Column), Me.dt760_103.FC24c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24Column), Me.dt760_103.FC24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC24Column), value, Me.dt760_103.FC24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC24(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC24Column), Me.dt760_103.FC24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC25() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC25Column), Me.dt760_103.FC25Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC25Column), value, Me.dt760_103.FC25Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC25(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC25Column), Me.dt760_103.FC25Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC26c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC26c1Column), Me.dt760_103.FC26c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC26c1Column), value, Me.dt760_103.FC26c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC26c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC26c1Column), Me.dt760_103.FC26c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC26Column), Me.dt760_103.FC26Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC26Column), value, Me.dt760_103.FC26Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC26(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC26Column), Me.dt760_103.FC26Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC27c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC27c1Column), Me.dt760_103.FC27c1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC27c1Column), value, Me.dt760_103.FC27c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC27c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC27c1Column), Me.dt760_103.FC27c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC27c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC27c2Column), Me.dt760_103.FC27c2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC27c2Column), value, Me.dt760_103.FC27c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC27c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC27c2Column), Me.dt760_103.FC27c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC27Column), Me.dt760_103.FC27Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC27Column), value, Me.dt760_103.FC27Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC27(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC27Column), Me.dt760_103.FC27Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC28Column), Me.dt760_103.FC28Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC28Column), value, Me.dt760_103.FC28Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC28(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC28Column), Me.dt760_103.FC28Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FC29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC29Column), Me.dt760_103.FC29Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.FC29Column), value, Me.dt760_103.FC29Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property FC29(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.FC29Column), Me.dt760_103.FC29Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod01() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod01Column), Me.dt760_103.VarDimCod01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimCod01Column), value, Me.dt760_103.VarDimCod01Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal01Column), Me.dt760_103.VarDimVal01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimVal01Column), value, Me.dt760_103.VarDimVal01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal01(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal01Column), Me.dt760_103.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod02() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod02Column), Me.dt760_103.VarDimCod02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimCod02Column), value, Me.dt760_103.VarDimCod02Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal02() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal02Column), Me.dt760_103.VarDimVal02Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimVal02Column), value, Me.dt760_103.VarDimVal02Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal02(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal02Column), Me.dt760_103.VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod03Column), Me.dt760_103.VarDimCod03Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimCod03Column), value, Me.dt760_103.VarDimCod03Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal03() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal03Column), Me.dt760_103.VarDimVal03Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimVal03Column), value, Me.dt760_103.VarDimVal03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal03(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal03Column), Me.dt760_103.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod04Column), Me.dt760_103.VarDimCod04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimCod04Column), value, Me.dt760_103.VarDimCod04Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal04() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal04Column), Me.dt760_103.VarDimVal04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_103.VarDimVal04Column), value, Me.dt760_103.VarDimVal04Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
