Partial Public Class ds760_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NoTrasfF24H9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24H9Column), Me.dt760_097.NoTrasfF24H9Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF24H9Column), value, Me.dt760_097.NoTrasfF24H9Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF2481() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF2481Column), Me.dt760_097.NoTrasfF2481Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF2481Column), value, Me.dt760_097.NoTrasfF2481Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24H4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24H4Column), Me.dt760_097.NoTrasfF24H4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF24H4Column), value, Me.dt760_097.NoTrasfF24H4Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoSosSpeF9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoSosSpeF9Column), Me.dt760_097.AnnoSosSpeF9Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.AnnoSosSpeF9Column), value, Me.dt760_097.AnnoSosSpeF9Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24H3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24H3Column), Me.dt760_097.NoTrasfF24H3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF24H3Column), value, Me.dt760_097.NoTrasfF24H3Column.ColumnName)
            End Set
        End Property
        
        Public Property CalU5() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.CalU5Column), Me.dt760_097.CalU5Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.CalU5Column), value, Me.dt760_097.CalU5Column.ColumnName)
            End Set
        End Property
        
        Public Property DataInvI3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.DataInvI3Column), Me.dt760_097.DataInvI3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.DataInvI3Column), value, Me.dt760_097.DataInvI3Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24F9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24F9Column), Me.dt760_097.NoTrasfF24F9Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF24F9Column), value, Me.dt760_097.NoTrasfF24F9Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24C4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24C4Column), Me.dt760_097.NoTrasfF24C4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF24C4Column), value, Me.dt760_097.NoTrasfF24C4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIH4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIH4Column), Me.dt760_097.FlagRataIH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIH4Column), value, Me.dt760_097.FlagRataIH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIH4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIIH4Column), Me.dt760_097.FlagRataIIH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIIH4Column), value, Me.dt760_097.FlagRataIIH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIIH4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIIIH4Column), Me.dt760_097.FlagRataIIIH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIIIH4Column), value, Me.dt760_097.FlagRataIIIH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIVH4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIVH4Column), Me.dt760_097.FlagRataIVH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIVH4Column), value, Me.dt760_097.FlagRataIVH4Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataVH4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataVH4Column), Me.dt760_097.FlagRataVH4Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataVH4Column), value, Me.dt760_097.FlagRataVH4Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrH4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorrH4Column), Me.dt760_097.TotCreCorrH4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_097.TotCreCorrH4Column), value, Me.dt760_097.TotCreCorrH4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrH4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorrH4Column), Me.dt760_097.TotCreCorrH4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagRataIL3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIL3Column), Me.dt760_097.FlagRataIL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIL3Column), value, Me.dt760_097.FlagRataIL3Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIL3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIIL3Column), Me.dt760_097.FlagRataIIL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIIL3Column), value, Me.dt760_097.FlagRataIIL3Column.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIIIL3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIIIL3Column), Me.dt760_097.FlagRataIIIL3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIIIL3Column), value, Me.dt760_097.FlagRataIIIL3Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrL3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorrL3Column), Me.dt760_097.TotCreCorrL3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_097.TotCreCorrL3Column), value, Me.dt760_097.TotCreCorrL3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrL3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorrL3Column), Me.dt760_097.TotCreCorrL3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property FlagRataI3H() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataI3HColumn), Me.dt760_097.FlagRataI3HColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataI3HColumn), value, Me.dt760_097.FlagRataI3HColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataII3H() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataII3HColumn), Me.dt760_097.FlagRataII3HColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataII3HColumn), value, Me.dt760_097.FlagRataII3HColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagRataIII3H() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_097.FlagRataIII3HColumn), Me.dt760_097.FlagRataIII3HColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt760_097.FlagRataIII3HColumn), value, Me.dt760_097.FlagRataIII3HColumn.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorr3H() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorr3HColumn), Me.dt760_097.TotCreCorr3HColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_097.TotCreCorr3HColumn), value, Me.dt760_097.TotCreCorr3HColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorr3H(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorr3HColumn), Me.dt760_097.TotCreCorr3HColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NoTrasfF243H() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF243HColumn), Me.dt760_097.NoTrasfF243HColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF243HColumn), value, Me.dt760_097.NoTrasfF243HColumn.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24L3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24L3Column), Me.dt760_097.NoTrasfF24L3Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt760_097.NoTrasfF24L3Column), value, Me.dt760_097.NoTrasfF24L3Column.ColumnName)
            End Set
        End Property
        
        Public Property U12NoF24() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U12NoF24Column), Me.dt760_097.U12NoF24Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_097.U12NoF24Column), value, Me.dt760_097.U12NoF24Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U12NoF24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U12NoF24Column), Me.dt760_097.U12NoF24Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TrasfF24_10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_10Column), Me.dt760_097.TrasfF24_10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Long)(Me(Me.dt760_097.TrasfF24_10Column), value, Me.dt760_097.TrasfF24_10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_10Column), Me.dt760_097.TrasfF24_10Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
