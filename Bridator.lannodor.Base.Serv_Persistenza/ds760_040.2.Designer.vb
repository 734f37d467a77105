Option Strict Off
Option Explicit On

Partial Public Class ds760_040
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_040Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt760_040 As _760_040DataTable
        
        Public ReadOnly Property QuotaIntLeas(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.QuotaIntLeasColumn), Me.dt760_040.QuotaIntLeasColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SvalPerdCrediti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SvalPerdCreditiColumn), Me.dt760_040.SvalPerdCreditiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.SvalPerdCreditiColumn), value, Me.dt760_040.SvalPerdCreditiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalPerdCrediti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SvalPerdCreditiColumn), Me.dt760_040.SvalPerdCreditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property ICI() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ICIColumn), Me.dt760_040.ICIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.ICIColumn), value, Me.dt760_040.ICIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property ICI(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.ICIColumn), Me.dt760_040.ICIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AmmIndMarAvv() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmIndMarAvvColumn), Me.dt760_040.AmmIndMarAvvColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.AmmIndMarAvvColumn), value, Me.dt760_040.AmmIndMarAvvColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AmmIndMarAvv(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.AmmIndMarAvvColumn), Me.dt760_040.AmmIndMarAvvColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property InteressiPassInd() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.InteressiPassIndColumn), Me.dt760_040.InteressiPassIndColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.InteressiPassIndColumn), value, Me.dt760_040.InteressiPassIndColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property InteressiPassInd(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.InteressiPassIndColumn), Me.dt760_040.InteressiPassIndColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumIASIFRSc1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarAumIASIFRSc1Column), Me.dt760_040.VarAumIASIFRSc1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.VarAumIASIFRSc1Column), value, Me.dt760_040.VarAumIASIFRSc1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumIASIFRSc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarAumIASIFRSc1Column), Me.dt760_040.VarAumIASIFRSc1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarAumIASIFRS() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarAumIASIFRSColumn), Me.dt760_040.VarAumIASIFRSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.VarAumIASIFRSColumn), value, Me.dt760_040.VarAumIASIFRSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarAumIASIFRS(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.VarAumIASIFRSColumn), Me.dt760_040.VarAumIASIFRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGItaVarAum1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumGGItaVarAum1Column), Me.dt760_040.NumGGItaVarAum1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.NumGGItaVarAum1Column), value, Me.dt760_040.NumGGItaVarAum1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGItaVarAum2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumGGItaVarAum2Column), Me.dt760_040.NumGGItaVarAum2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.NumGGItaVarAum2Column), value, Me.dt760_040.NumGGItaVarAum2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGItaVarAum3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumGGItaVarAum3Column), Me.dt760_040.NumGGItaVarAum3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.NumGGItaVarAum3Column), value, Me.dt760_040.NumGGItaVarAum3Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGEstVarAum1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumGGEstVarAum1Column), Me.dt760_040.NumGGEstVarAum1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.NumGGEstVarAum1Column), value, Me.dt760_040.NumGGEstVarAum1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGEstVarAum2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumGGEstVarAum2Column), Me.dt760_040.NumGGEstVarAum2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.NumGGEstVarAum2Column), value, Me.dt760_040.NumGGEstVarAum2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGEstVarAum3() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_040.NumGGEstVarAum3Column), Me.dt760_040.NumGGEstVarAum3Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.NumGGEstVarAum3Column), value, Me.dt760_040.NumGGEstVarAum3Column.ColumnName)
            End Set
        End Property
        
        Public Property SpeTrasCorrVarAum1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SpeTrasCorrVarAum1Column), Me.dt760_040.SpeTrasCorrVarAum1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.SpeTrasCorrVarAum1Column), value, Me.dt760_040.SpeTrasCorrVarAum1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasCorrVarAum1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SpeTrasCorrVarAum1Column), Me.dt760_040.SpeTrasCorrVarAum1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeTrasCorrVarAum2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SpeTrasCorrVarAum2Column), Me.dt760_040.SpeTrasCorrVarAum2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.SpeTrasCorrVarAum2Column), value, Me.dt760_040.SpeTrasCorrVarAum2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasCorrVarAum2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SpeTrasCorrVarAum2Column), Me.dt760_040.SpeTrasCorrVarAum2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SpeTrasCorrVarAum3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SpeTrasCorrVarAum3Column), Me.dt760_040.SpeTrasCorrVarAum3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.SpeTrasCorrVarAum3Column), value, Me.dt760_040.SpeTrasCorrVarAum3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpeTrasCorrVarAum3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.SpeTrasCorrVarAum3Column), Me.dt760_040.SpeTrasCorrVarAum3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCostiTrasVarAum1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCostiTrasVarAum1Column), Me.dt760_040.TotCostiTrasVarAum1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.TotCostiTrasVarAum1Column), value, Me.dt760_040.TotCostiTrasVarAum1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCostiTrasVarAum1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCostiTrasVarAum1Column), Me.dt760_040.TotCostiTrasVarAum1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCostiTrasVarAum2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCostiTrasVarAum2Column), Me.dt760_040.TotCostiTrasVarAum2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.TotCostiTrasVarAum2Column), value, Me.dt760_040.TotCostiTrasVarAum2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCostiTrasVarAum2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCostiTrasVarAum2Column), Me.dt760_040.TotCostiTrasVarAum2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property TotCostiTrasVarAum3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCostiTrasVarAum3Column), Me.dt760_040.TotCostiTrasVarAum3Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.TotCostiTrasVarAum3Column), value, Me.dt760_040.TotCostiTrasVarAum3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotCostiTrasVarAum3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.TotCostiTrasVarAum3Column), Me.dt760_040.TotCostiTrasVarAum3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedTrasferteVarAum1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedTrasferteVarAum1Column), Me.dt760_040.DedTrasferteVarAum1Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedTrasferteVarAum1Column), value, Me.dt760_040.DedTrasferteVarAum1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedTrasferteVarAum1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedTrasferteVarAum1Column), Me.dt760_040.DedTrasferteVarAum1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedTrasferteVarAum2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedTrasferteVarAum2Column), Me.dt760_040.DedTrasferteVarAum2Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_040.DedTrasferteVarAum2Column), value, Me.dt760_040.DedTrasferteVarAum2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedTrasferteVarAum2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_040.DedTrasferteVarAum2Column), Me.dt760_040.DedTrasferteVarAum2Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
