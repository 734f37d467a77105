Option Strict Off
Option Explicit On

Partial Public Class ds760_044
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_044Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarDimCod04() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod04Column), Me.dt760_044.VarDimCod04Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod04Column), value, Me.dt760_044.VarDimCod04Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal04() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal04Column), Me.dt760_044.VarDimVal04Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal04Column), value, Me.dt760_044.VarDimVal04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal04Column), Me.dt760_044.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod05() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod05Column), Me.dt760_044.VarDimCod05Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod05Column), value, Me.dt760_044.VarDimCod05Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal05() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal05Column), Me.dt760_044.VarDimVal05Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal05Column), value, Me.dt760_044.VarDimVal05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal05Column), Me.dt760_044.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod06Column), Me.dt760_044.VarDimCod06Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod06Column), value, Me.dt760_044.VarDimCod06Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal06Column), Me.dt760_044.VarDimVal06Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal06Column), value, Me.dt760_044.VarDimVal06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal06Column), Me.dt760_044.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod07() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod07Column), Me.dt760_044.VarDimCod07Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod07Column), value, Me.dt760_044.VarDimCod07Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal07() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal07Column), Me.dt760_044.VarDimVal07Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal07Column), value, Me.dt760_044.VarDimVal07Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal07Column), Me.dt760_044.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod08() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod08Column), Me.dt760_044.VarDimCod08Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod08Column), value, Me.dt760_044.VarDimCod08Column.ColumnName)
            End Set
        End Property
        
        Public Property TotSpeRapp() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.TotSpeRappColumn), Me.dt760_044.TotSpeRappColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.TotSpeRappColumn), value, Me.dt760_044.TotSpeRappColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotSpeRapp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.TotSpeRappColumn), Me.dt760_044.TotSpeRappColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod09Column), Me.dt760_044.VarDimCod09Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod09Column), value, Me.dt760_044.VarDimCod09Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal09() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal09Column), Me.dt760_044.VarDimVal09Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal09Column), value, Me.dt760_044.VarDimVal09Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal09Column), Me.dt760_044.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod10() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod10Column), Me.dt760_044.VarDimCod10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod10Column), value, Me.dt760_044.VarDimCod10Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal10Column), Me.dt760_044.VarDimVal10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal10Column), value, Me.dt760_044.VarDimVal10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal10Column), Me.dt760_044.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod11() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod11Column), Me.dt760_044.VarDimCod11Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod11Column), value, Me.dt760_044.VarDimCod11Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal11() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal11Column), Me.dt760_044.VarDimVal11Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal11Column), value, Me.dt760_044.VarDimVal11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal11Column), Me.dt760_044.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod12() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod12Column), Me.dt760_044.VarDimCod12Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod12Column), value, Me.dt760_044.VarDimCod12Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal12Column), Me.dt760_044.VarDimVal12Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal12Column), value, Me.dt760_044.VarDimVal12Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal12Column), Me.dt760_044.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod13() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod13Column), Me.dt760_044.VarDimCod13Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod13Column), value, Me.dt760_044.VarDimCod13Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal13() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal13Column), Me.dt760_044.VarDimVal13Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimVal13Column), value, Me.dt760_044.VarDimVal13Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.VarDimVal13Column), Me.dt760_044.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod14() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod14Column), Me.dt760_044.VarDimCod14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod14Column), value, Me.dt760_044.VarDimCod14Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagIrapVirtuale10() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dt760_044.FlagIrapVirtuale10Column), Me.dt760_044.FlagIrapVirtuale10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.FlagIrapVirtuale10Column), value, Me.dt760_044.FlagIrapVirtuale10Column.ColumnName)
            End Set
        End Property
        
        Public Property IrapVirtuale10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.IrapVirtuale10Column), Me.dt760_044.IrapVirtuale10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.IrapVirtuale10Column), value, Me.dt760_044.IrapVirtuale10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IrapVirtuale10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dt760_044.IrapVirtuale10Column), Me.dt760_044.IrapVirtuale10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod15() As String
            Get
                Return Me.GetFieldString(Me.Item(Me.dt760_044.VarDimCod15Column), Me.dt760_044.VarDimCod15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me.Item(Me.dt760_044.VarDimCod15Column), value, Me.dt760_044.VarDimCod15Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
