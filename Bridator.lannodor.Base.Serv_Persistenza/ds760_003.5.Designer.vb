Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_003
    Inherits DataSetBase
    
    Partial Public Class _760_003Row
        Inherits DataRowBase
        
        Public Property NumGGEst() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.NumGGEstColumn), Me.dt760_003.NumGGEstColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.NumGGEstColumn), value, Me.dt760_003.NumGGEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property C06SpeseMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C06SpeseManColumn), Me.dt760_003.C06SpeseManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.C06SpeseManColumn), value, Me.dt760_003.C06SpeseManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C06SpeseMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C06SpeseManColumn), Me.dt760_003.C06SpeseManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C07AbPrinc() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C07AbPrincColumn), Me.dt760_003.C07AbPrincColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.C07AbPrincColumn), value, Me.dt760_003.C07AbPrincColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C07AbPrinc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C07AbPrincColumn), Me.dt760_003.C07AbPrincColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C08C1093() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C08C1093Column), Me.dt760_003.C08C1093Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.C08C1093Column), value, Me.dt760_003.C08C1093Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C08C1093(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C08C1093Column), Me.dt760_003.C08C1093Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C08C1094() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C08C1094Column), Me.dt760_003.C08C1094Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.C08C1094Column), value, Me.dt760_003.C08C1094Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C08C1094(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C08C1094Column), Me.dt760_003.C08C1094Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C9AttAgri_ENC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C9AttAgri_ENCColumn), Me.dt760_003.C9AttAgri_ENCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.C9AttAgri_ENCColumn), value, Me.dt760_003.C9AttAgri_ENCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C9AttAgri_ENC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C9AttAgri_ENCColumn), Me.dt760_003.C9AttAgri_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C10CompNeg_PF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C10CompNeg_PFColumn), Me.dt760_003.C10CompNeg_PFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.C10CompNeg_PFColumn), value, Me.dt760_003.C10CompNeg_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C10CompNeg_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.C10CompNeg_PFColumn), Me.dt760_003.C10CompNeg_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IrapVirtuale10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IrapVirtuale10Column), Me.dt760_003.IrapVirtuale10Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.IrapVirtuale10Column), value, Me.dt760_003.IrapVirtuale10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IrapVirtuale10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.IrapVirtuale10Column), Me.dt760_003.IrapVirtuale10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarbMan() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.DedCarbManColumn), Me.dt760_003.DedCarbManColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.DedCarbManColumn), value, Me.dt760_003.DedCarbManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarbMan(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.DedCarbManColumn), Me.dt760_003.DedCarbManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.DedCarbColumn), Me.dt760_003.DedCarbColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.DedCarbColumn), value, Me.dt760_003.DedCarbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.DedCarbColumn), Me.dt760_003.DedCarbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDivSucc99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDivSucc99Column), Me.dt760_003.VarDivSucc99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDivSucc99Column), value, Me.dt760_003.VarDivSucc99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDivSucc99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDivSucc99Column), Me.dt760_003.VarDivSucc99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EntiFin99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EntiFin99Column), Me.dt760_003.EntiFin99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.EntiFin99Column), value, Me.dt760_003.EntiFin99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EntiFin99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.EntiFin99Column), Me.dt760_003.EntiFin99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecFiscBeniMat99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RecFiscBeniMat99Column), Me.dt760_003.RecFiscBeniMat99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RecFiscBeniMat99Column), value, Me.dt760_003.RecFiscBeniMat99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecFiscBeniMat99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RecFiscBeniMat99Column), Me.dt760_003.RecFiscBeniMat99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecFiscBeniNoMat99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RecFiscBeniNoMat99Column), Me.dt760_003.RecFiscBeniNoMat99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RecFiscBeniNoMat99Column), value, Me.dt760_003.RecFiscBeniNoMat99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecFiscBeniNoMat99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RecFiscBeniNoMat99Column), Me.dt760_003.RecFiscBeniNoMat99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecFiscBeniGrat99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RecFiscBeniGrat99Column), Me.dt760_003.RecFiscBeniGrat99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.RecFiscBeniGrat99Column), value, Me.dt760_003.RecFiscBeniGrat99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecFiscBeniGrat99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.RecFiscBeniGrat99Column), Me.dt760_003.RecFiscBeniGrat99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImp99() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CreImp99Column), Me.dt760_003.CreImp99Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.CreImp99Column), value, Me.dt760_003.CreImp99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImp99(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.CreImp99Column), Me.dt760_003.CreImp99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGCom99() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.NumGGCom99Column), Me.dt760_003.NumGGCom99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.NumGGCom99Column), value, Me.dt760_003.NumGGCom99Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGIta99() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_003.NumGGIta99Column), Me.dt760_003.NumGGIta99Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.NumGGIta99Column), value, Me.dt760_003.NumGGIta99Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimCod01() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_003.VarDimCod01Column), Me.dt760_003.VarDimCod01Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimCod01Column), value, Me.dt760_003.VarDimCod01Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal01() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal01Column), Me.dt760_003.VarDimVal01Column.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimVal01Column), value, Me.dt760_003.VarDimVal01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_003.VarDimVal01Column), Me.dt760_003.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod02() As String
            Get
                Return Me.GetFieldstring(Me(Me.dt760_003.VarDimCod02Column), Me.dt760_003.VarDimCod02Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_003.VarDimCod02Column), value, Me.dt760_003.VarDimCod02Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
