Option Strict Off
Option Explicit On

Partial Public Class ds760_097
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_097Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CredCedIntBancD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredCedIntBancDColumn), Me.dt760_097.CredCedIntBancDColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.CredCedIntBancDColumn), value, Me.dt760_097.CredCedIntBancDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredCedIntBancD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredCedIntBancDColumn), Me.dt760_097.CredCedIntBancDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property U12DiCuiArt1D3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U12DiCuiArt1D3Column), Me.dt760_097.U12DiCuiArt1D3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.U12DiCuiArt1D3Column), value, Me.dt760_097.U12DiCuiArt1D3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property U12DiCuiArt1D3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.U12DiCuiArt1D3Column), Me.dt760_097.U12DiCuiArt1D3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredCedIntBancD3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredCedIntBancD3Column), Me.dt760_097.CredCedIntBancD3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.CredCedIntBancD3Column), value, Me.dt760_097.CredCedIntBancD3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredCedIntBancD3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredCedIntBancD3Column), Me.dt760_097.CredCedIntBancD3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoRifCreD3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoRifCreD3Column), Me.dt760_097.AnnoRifCreD3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoRifCreD3Column), value, Me.dt760_097.AnnoRifCreD3Column.ColumnName)
            End Set
        End Property
        
        Public Property TotCreCorrDiCui() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorrDiCuiColumn), Me.dt760_097.TotCreCorrDiCuiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.TotCreCorrDiCuiColumn), value, Me.dt760_097.TotCreCorrDiCuiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCreCorrDiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TotCreCorrDiCuiColumn), Me.dt760_097.TotCreCorrDiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredAnnCorr1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredAnnCorr1Column), Me.dt760_097.CredAnnCorr1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.CredAnnCorr1Column), value, Me.dt760_097.CredAnnCorr1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredAnnCorr1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredAnnCorr1Column), Me.dt760_097.CredAnnCorr1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredAnnCorr2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredAnnCorr2Column), Me.dt760_097.CredAnnCorr2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.CredAnnCorr2Column), value, Me.dt760_097.CredAnnCorr2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredAnnCorr2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredAnnCorr2Column), Me.dt760_097.CredAnnCorr2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredAnnCorr3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredAnnCorr3Column), Me.dt760_097.CredAnnCorr3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.CredAnnCorr3Column), value, Me.dt760_097.CredAnnCorr3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredAnnCorr3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.CredAnnCorr3Column), Me.dt760_097.CredAnnCorr3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AnnoErogLib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoErogLibColumn), Me.dt760_097.AnnoErogLibColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoErogLibColumn), value, Me.dt760_097.AnnoErogLibColumn.ColumnName)
            End Set
        End Property
        
        Public Property PerIniUtCred() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.PerIniUtCredColumn), Me.dt760_097.PerIniUtCredColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.PerIniUtCredColumn), value, Me.dt760_097.PerIniUtCredColumn.ColumnName)
            End Set
        End Property
        
        Public Property AnnoConcE4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoConcE4Column), Me.dt760_097.AnnoConcE4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoConcE4Column), value, Me.dt760_097.AnnoConcE4Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoRicF1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoRicF1Column), Me.dt760_097.AnnoRicF1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoRicF1Column), value, Me.dt760_097.AnnoRicF1Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24A3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24A3Column), Me.dt760_097.NoTrasfF24A3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.NoTrasfF24A3Column), value, Me.dt760_097.NoTrasfF24A3Column.ColumnName)
            End Set
        End Property
        
        Public Property NoTrasfF24A9() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24A9Column), Me.dt760_097.NoTrasfF24A9Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.NoTrasfF24A9Column), value, Me.dt760_097.NoTrasfF24A9Column.ColumnName)
            End Set
        End Property
        
        Public Property TrasfF24_8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_8Column), Me.dt760_097.TrasfF24_8Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.TrasfF24_8Column), value, Me.dt760_097.TrasfF24_8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TrasfF24_8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_8Column), Me.dt760_097.TrasfF24_8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NoTrasfF24A4() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.NoTrasfF24A4Column), Me.dt760_097.NoTrasfF24A4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.NoTrasfF24A4Column), value, Me.dt760_097.NoTrasfF24A4Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoCosE3() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoCosE3Column), Me.dt760_097.AnnoCosE3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoCosE3Column), value, Me.dt760_097.AnnoCosE3Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoCosE5() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoCosE5Column), Me.dt760_097.AnnoCosE5Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoCosE5Column), value, Me.dt760_097.AnnoCosE5Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoConcG6() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoConcG6Column), Me.dt760_097.AnnoConcG6Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoConcG6Column), value, Me.dt760_097.AnnoConcG6Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoConcG1() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoConcG1Column), Me.dt760_097.AnnoConcG1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoConcG1Column), value, Me.dt760_097.AnnoConcG1Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoDelibF8() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoDelibF8Column), Me.dt760_097.AnnoDelibF8Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoDelibF8Column), value, Me.dt760_097.AnnoDelibF8Column.ColumnName)
            End Set
        End Property
        
        Public Property AnnoImbG7() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_097.AnnoImbG7Column), Me.dt760_097.AnnoImbG7Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.AnnoImbG7Column), value, Me.dt760_097.AnnoImbG7Column.ColumnName)
            End Set
        End Property
        
        Public Property RataIH4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIH4Column), Me.dt760_097.RataIH4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIH4Column), value, Me.dt760_097.RataIH4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIH4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIH4Column), Me.dt760_097.RataIH4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RataIIH4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIH4Column), Me.dt760_097.RataIIH4Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_097.RataIIH4Column), value, Me.dt760_097.RataIIH4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RataIIH4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_097.RataIIH4Column), Me.dt760_097.RataIIH4Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class
    
End Class
