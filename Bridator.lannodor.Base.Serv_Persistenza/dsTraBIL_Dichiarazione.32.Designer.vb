Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _BIL_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
        '''Represents strongly named property of Rich_N33
        '''</summary>
        Public Property Rich_N33() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N33Column), dtBIL_088.Rich_N33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N33Column), value, dtBIL_088.Rich_N33Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N34
        '''</summary>
        Public Property Rich_N34() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N34Column), dtBIL_088.Rich_N34Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N34Column), value, dtBIL_088.Rich_N34Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N35
        '''</summary>
        Public Property Rich_N35() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N35Column), dtBIL_088.Rich_N35Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N35Column), value, dtBIL_088.Rich_N35Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N69
        '''</summary>
        Public Property Rich_N69() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N69Column), dtBIL_088.Rich_N69Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N69Column), value, dtBIL_088.Rich_N69Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N36
        '''</summary>
        Public Property Rich_N36() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N36Column), dtBIL_088.Rich_N36Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N36Column), value, dtBIL_088.Rich_N36Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N37
        '''</summary>
        Public Property Rich_N37() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N37Column), dtBIL_088.Rich_N37Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N37Column), value, dtBIL_088.Rich_N37Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N38
        '''</summary>
        Public Property Rich_N38() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N38Column), dtBIL_088.Rich_N38Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N38Column), value, dtBIL_088.Rich_N38Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N39
        '''</summary>
        Public Property Rich_N39() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N39Column), dtBIL_088.Rich_N39Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N39Column), value, dtBIL_088.Rich_N39Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N40
        '''</summary>
        Public Property Rich_N40() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N40Column), dtBIL_088.Rich_N40Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N40Column), value, dtBIL_088.Rich_N40Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N41
        '''</summary>
        Public Property Rich_N41() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N41Column), dtBIL_088.Rich_N41Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N41Column), value, dtBIL_088.Rich_N41Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N42
        '''</summary>
        Public Property Rich_N42() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N42Column), dtBIL_088.Rich_N42Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N42Column), value, dtBIL_088.Rich_N42Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N43
        '''</summary>
        Public Property Rich_N43() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N43Column), dtBIL_088.Rich_N43Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N43Column), value, dtBIL_088.Rich_N43Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N44
        '''</summary>
        Public Property Rich_N44() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N44Column), dtBIL_088.Rich_N44Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N44Column), value, dtBIL_088.Rich_N44Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N45
        '''</summary>
        Public Property Rich_N45() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N45Column), dtBIL_088.Rich_N45Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N45Column), value, dtBIL_088.Rich_N45Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N46
        '''</summary>
        Public Property Rich_N46() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N46Column), dtBIL_088.Rich_N46Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N46Column), value, dtBIL_088.Rich_N46Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N47
        '''</summary>
        Public Property Rich_N47() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N47Column), dtBIL_088.Rich_N47Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N47Column), value, dtBIL_088.Rich_N47Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N50
        '''</summary>
        Public Property Rich_N50() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N50Column), dtBIL_088.Rich_N50Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N50Column), value, dtBIL_088.Rich_N50Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N51
        '''</summary>
        Public Property Rich_N51() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N51Column), dtBIL_088.Rich_N51Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N51Column), value, dtBIL_088.Rich_N51Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N52
        '''</summary>
        Public Property Rich_N52() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N52Column), dtBIL_088.Rich_N52Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N52Column), value, dtBIL_088.Rich_N52Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N53
        '''</summary>
        Public Property Rich_N53() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N53Column), dtBIL_088.Rich_N53Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N53Column), value, dtBIL_088.Rich_N53Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N54
        '''</summary>
        Public Property Rich_N54() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N54Column), dtBIL_088.Rich_N54Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N54Column), value, dtBIL_088.Rich_N54Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N55
        '''</summary>
        Public Property Rich_N55() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N55Column), dtBIL_088.Rich_N55Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N55Column), value, dtBIL_088.Rich_N55Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N57
        '''</summary>
        Public Property Rich_N57() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N57Column), dtBIL_088.Rich_N57Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N57Column), value, dtBIL_088.Rich_N57Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N58
        '''</summary>
        Public Property Rich_N58() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N58Column), dtBIL_088.Rich_N58Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N58Column), value, dtBIL_088.Rich_N58Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N61
        '''</summary>
        Public Property Rich_N61() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N61Column), dtBIL_088.Rich_N61Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N61Column), value, dtBIL_088.Rich_N61Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N64
        '''</summary>
        Public Property Rich_N64() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N64Column), dtBIL_088.Rich_N64Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N64Column), value, dtBIL_088.Rich_N64Column.ColumnName)
            End Set
        End Property
        
        '''<summary>
        '''Represents strongly named property of Rich_N66
        '''</summary>
        Public Property Rich_N66() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N66Column), dtBIL_088.Rich_N66Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dtBIL_088.Rich_N66Column), value, dtBIL_088.Rich_N66Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
