Option Strict Off
Option Explicit On

Partial Public Class ds760_184
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_184Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public ReadOnly Property Z17_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z17_InteressiColumn), Me.dt760_184.Z17_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z17_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z17_RavvedimentoColumn), Me.dt760_184.Z17_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z17_RavvedimentoColumn), value, Me.dt760_184.Z17_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z17_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z17_NoteColumn), Me.dt760_184.Z17_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z17_NoteColumn), value, Me.dt760_184.Z17_NoteColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z17_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z17_CodTribColumn), Me.dt760_184.Z17_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z17_CodTribColumn), value, Me.dt760_184.Z17_CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z17_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z17_DataVersColumn), Me.dt760_184.Z17_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z17_DataVersColumn), value, Me.dt760_184.Z17_DataVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z18_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z18_PeriodoColumn), Me.dt760_184.Z18_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_PeriodoColumn), value, Me.dt760_184.Z18_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z18_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_RitenuteColumn), Me.dt760_184.Z18_RitenuteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_RitenuteColumn), value, Me.dt760_184.Z18_RitenuteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z18_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_RitenuteColumn), Me.dt760_184.Z18_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z18_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_CreImpColumn), Me.dt760_184.Z18_CreImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_CreImpColumn), value, Me.dt760_184.Z18_CreImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z18_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_CreImpColumn), Me.dt760_184.Z18_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z18_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_ImpVersColumn), Me.dt760_184.Z18_ImpVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_ImpVersColumn), value, Me.dt760_184.Z18_ImpVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z18_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_ImpVersColumn), Me.dt760_184.Z18_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z18_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_InteressiColumn), Me.dt760_184.Z18_InteressiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_InteressiColumn), value, Me.dt760_184.Z18_InteressiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z18_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z18_InteressiColumn), Me.dt760_184.Z18_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z18_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z18_RavvedimentoColumn), Me.dt760_184.Z18_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_RavvedimentoColumn), value, Me.dt760_184.Z18_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z18_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z18_NoteColumn), Me.dt760_184.Z18_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_NoteColumn), value, Me.dt760_184.Z18_NoteColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z18_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z18_CodTribColumn), Me.dt760_184.Z18_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_CodTribColumn), value, Me.dt760_184.Z18_CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z18_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z18_DataVersColumn), Me.dt760_184.Z18_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z18_DataVersColumn), value, Me.dt760_184.Z18_DataVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z19_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z19_PeriodoColumn), Me.dt760_184.Z19_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_PeriodoColumn), value, Me.dt760_184.Z19_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z19_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_RitenuteColumn), Me.dt760_184.Z19_RitenuteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_RitenuteColumn), value, Me.dt760_184.Z19_RitenuteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z19_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_RitenuteColumn), Me.dt760_184.Z19_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z19_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_CreImpColumn), Me.dt760_184.Z19_CreImpColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_CreImpColumn), value, Me.dt760_184.Z19_CreImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z19_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_CreImpColumn), Me.dt760_184.Z19_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z19_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_ImpVersColumn), Me.dt760_184.Z19_ImpVersColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_ImpVersColumn), value, Me.dt760_184.Z19_ImpVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z19_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_ImpVersColumn), Me.dt760_184.Z19_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z19_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_InteressiColumn), Me.dt760_184.Z19_InteressiColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_InteressiColumn), value, Me.dt760_184.Z19_InteressiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z19_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z19_InteressiColumn), Me.dt760_184.Z19_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z19_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z19_RavvedimentoColumn), Me.dt760_184.Z19_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_RavvedimentoColumn), value, Me.dt760_184.Z19_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z19_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z19_NoteColumn), Me.dt760_184.Z19_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_NoteColumn), value, Me.dt760_184.Z19_NoteColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z19_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z19_CodTribColumn), Me.dt760_184.Z19_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_CodTribColumn), value, Me.dt760_184.Z19_CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z19_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z19_DataVersColumn), Me.dt760_184.Z19_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z19_DataVersColumn), value, Me.dt760_184.Z19_DataVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z20_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_184.Z20_PeriodoColumn), Me.dt760_184.Z20_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z20_PeriodoColumn), value, Me.dt760_184.Z20_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z20_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z20_RitenuteColumn), Me.dt760_184.Z20_RitenuteColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_184.Z20_RitenuteColumn), value, Me.dt760_184.Z20_RitenuteColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z20_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_184.Z20_RitenuteColumn), Me.dt760_184.Z20_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
