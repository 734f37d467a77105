Option Strict Off
Option Explicit On

Partial Public Class dsTraBIL_Dichiarazione
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _BIL_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Rich_B18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B18Column), Me.dtBIL_088.Rich_B18Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B18Column), value, Me.dtBIL_088.Rich_B18Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B19Column), Me.dtBIL_088.Rich_B19Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B19Column), value, Me.dtBIL_088.Rich_B19Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B20Column), Me.dtBIL_088.Rich_B20Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B20Column), value, Me.dtBIL_088.Rich_B20Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B04Column), Me.dtBIL_088.Rich_B04Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B04Column), value, Me.dtBIL_088.Rich_B04Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B05() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B05Column), Me.dtBIL_088.Rich_B05Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B05Column), value, Me.dtBIL_088.Rich_B05Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B06() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B06Column), Me.dtBIL_088.Rich_B06Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B06Column), value, Me.dtBIL_088.Rich_B06Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B07() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B07Column), Me.dtBIL_088.Rich_B07Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B07Column), value, Me.dtBIL_088.Rich_B07Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B08() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B08Column), Me.dtBIL_088.Rich_B08Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B08Column), value, Me.dtBIL_088.Rich_B08Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B09() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B09Column), Me.dtBIL_088.Rich_B09Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B09Column), value, Me.dtBIL_088.Rich_B09Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B11() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B11Column), Me.dtBIL_088.Rich_B11Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B11Column), value, Me.dtBIL_088.Rich_B11Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B12() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B12Column), Me.dtBIL_088.Rich_B12Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B12Column), value, Me.dtBIL_088.Rich_B12Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B13() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B13Column), Me.dtBIL_088.Rich_B13Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B13Column), value, Me.dtBIL_088.Rich_B13Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B14() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B14Column), Me.dtBIL_088.Rich_B14Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B14Column), value, Me.dtBIL_088.Rich_B14Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B15() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B15Column), Me.dtBIL_088.Rich_B15Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B15Column), value, Me.dtBIL_088.Rich_B15Column.ColumnName)
            End Set
        End Property
        
        Public Property Rich_B10() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_B10Column), Me.dtBIL_088.Rich_B10Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_B10Column), value, Me.dtBIL_088.Rich_B10Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B01() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B01Column), Me.dtBIL_088.Comp_B01Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B01Column), value, Me.dtBIL_088.Comp_B01Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B02() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B02Column), Me.dtBIL_088.Comp_B02Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B02Column), value, Me.dtBIL_088.Comp_B02Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B16Column), Me.dtBIL_088.Comp_B16Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B16Column), value, Me.dtBIL_088.Comp_B16Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B17() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B17Column), Me.dtBIL_088.Comp_B17Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B17Column), value, Me.dtBIL_088.Comp_B17Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B03() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B03Column), Me.dtBIL_088.Comp_B03Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B03Column), value, Me.dtBIL_088.Comp_B03Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B18Column), Me.dtBIL_088.Comp_B18Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B18Column), value, Me.dtBIL_088.Comp_B18Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B19() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B19Column), Me.dtBIL_088.Comp_B19Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B19Column), value, Me.dtBIL_088.Comp_B19Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B20Column), Me.dtBIL_088.Comp_B20Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B20Column), value, Me.dtBIL_088.Comp_B20Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B04() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B04Column), Me.dtBIL_088.Comp_B04Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B04Column), value, Me.dtBIL_088.Comp_B04Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B05() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B05Column), Me.dtBIL_088.Comp_B05Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B05Column), value, Me.dtBIL_088.Comp_B05Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B06() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B06Column), Me.dtBIL_088.Comp_B06Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B06Column), value, Me.dtBIL_088.Comp_B06Column.ColumnName)
            End Set
        End Property
        
        Public Property Comp_B07() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Comp_B07Column), Me.dtBIL_088.Comp_B07Column.ColumnName)
            End Get
            Set(value As String)
                Me.SetField(Me(Me.dtBIL_088.Comp_B07Column), value, Me.dtBIL_088.Comp_B07Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
