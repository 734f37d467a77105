Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property VarDimCod89() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod89Column), Me.dt760_072.VarDimCod89Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod89Column), value, Me.dt760_072.VarDimCod89Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal89() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal89Column), Me.dt760_072.VarDimVal89Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal89Column), value, Me.dt760_072.VarDimVal89Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal89(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal89Column), Me.dt760_072.VarDimVal89Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SvalCredPrec_Bil() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SvalCredPrec_BilColumn), Me.dt760_072.SvalCredPrec_BilColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SvalCredPrec_BilColumn), value, Me.dt760_072.SvalCredPrec_BilColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredPrec_Bil(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SvalCredPrec_BilColumn), Me.dt760_072.SvalCredPrec_BilColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SvalCredPrec_Fisc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SvalCredPrec_FiscColumn), Me.dt760_072.SvalCredPrec_FiscColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SvalCredPrec_FiscColumn), value, Me.dt760_072.SvalCredPrec_FiscColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredPrec_Fisc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SvalCredPrec_FiscColumn), Me.dt760_072.SvalCredPrec_FiscColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property SvalCredPrec_Diff() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SvalCredPrec_DiffColumn), Me.dt760_072.SvalCredPrec_DiffColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.SvalCredPrec_DiffColumn), value, Me.dt760_072.SvalCredPrec_DiffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SvalCredPrec_Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.SvalCredPrec_DiffColumn), Me.dt760_072.SvalCredPrec_DiffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property AccInd_VarCrediti() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AccInd_VarCreditiColumn), Me.dt760_072.AccInd_VarCreditiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.AccInd_VarCreditiColumn), value, Me.dt760_072.AccInd_VarCreditiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AccInd_VarCrediti(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.AccInd_VarCreditiColumn), Me.dt760_072.AccInd_VarCreditiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property BeniInf516Euro() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.BeniInf516EuroColumn), Me.dt760_072.BeniInf516EuroColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.BeniInf516EuroColumn), value, Me.dt760_072.BeniInf516EuroColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property BeniInf516Euro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.BeniInf516EuroColumn), Me.dt760_072.BeniInf516EuroColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property PlusvDedCessAz() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvDedCessAzColumn), Me.dt760_072.PlusvDedCessAzColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.PlusvDedCessAzColumn), value, Me.dt760_072.PlusvDedCessAzColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PlusvDedCessAz(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.PlusvDedCessAzColumn), Me.dt760_072.PlusvDedCessAzColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DecrFondiAcc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.DecrFondiAccColumn), Me.dt760_072.DecrFondiAccColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.DecrFondiAccColumn), value, Me.dt760_072.DecrFondiAccColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DecrFondiAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.DecrFondiAccColumn), Me.dt760_072.DecrFondiAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property S113_RecACEInnTot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.S113_RecACEInnTotColumn), Me.dt760_072.S113_RecACEInnTotColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.S113_RecACEInnTotColumn), value, Me.dt760_072.S113_RecACEInnTotColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property S113_RecACEInnTot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.S113_RecACEInnTotColumn), Me.dt760_072.S113_RecACEInnTotColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod91() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod91Column), Me.dt760_072.VarDimCod91Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod91Column), value, Me.dt760_072.VarDimCod91Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal91() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal91Column), Me.dt760_072.VarDimVal91Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal91Column), value, Me.dt760_072.VarDimVal91Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal91(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal91Column), Me.dt760_072.VarDimVal91Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod92() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod92Column), Me.dt760_072.VarDimCod92Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod92Column), value, Me.dt760_072.VarDimCod92Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal92() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal92Column), Me.dt760_072.VarDimVal92Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal92Column), value, Me.dt760_072.VarDimVal92Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal92(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal92Column), Me.dt760_072.VarDimVal92Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod93() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod93Column), Me.dt760_072.VarDimCod93Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod93Column), value, Me.dt760_072.VarDimCod93Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal93() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal93Column), Me.dt760_072.VarDimVal93Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal93Column), value, Me.dt760_072.VarDimVal93Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal93(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal93Column), Me.dt760_072.VarDimVal93Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod94() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.VarDimCod94Column), Me.dt760_072.VarDimCod94Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimCod94Column), value, Me.dt760_072.VarDimCod94Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal94() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal94Column), Me.dt760_072.VarDimVal94Column.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.VarDimVal94Column), value, Me.dt760_072.VarDimVal94Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal94(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_072.VarDimVal94Column), Me.dt760_072.VarDimVal94Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_072.Sys_NumArcColumn), Me.dt760_072.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Sys_NumArcColumn), value, Me.dt760_072.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_072.Sys_IdentityColumn), Me.dt760_072.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Sys_IdentityColumn), value, Me.dt760_072.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dt760_072.Sys_NumDicColumn), Me.dt760_072.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_072.Sys_NumDicColumn), value, Me.dt760_072.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
