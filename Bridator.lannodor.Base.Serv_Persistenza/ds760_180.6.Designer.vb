Option Strict Off
Option Explicit On

Partial Public Class ds760_180
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_180Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Z36_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z36_InteressiColumn), Me.dt760_180.Z36_InteressiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z36_InteressiColumn), value, Me.dt760_180.Z36_InteressiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z36_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z36_InteressiColumn), Me.dt760_180.Z36_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z36_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z36_RavvedimentoColumn), Me.dt760_180.Z36_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z36_RavvedimentoColumn), value, Me.dt760_180.Z36_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z36_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z36_NoteColumn), Me.dt760_180.Z36_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z36_NoteColumn), value, Me.dt760_180.Z36_NoteColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z36_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z36_CodTribColumn), Me.dt760_180.Z36_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z36_CodTribColumn), value, Me.dt760_180.Z36_CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z36_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z36_DataVersColumn), Me.dt760_180.Z36_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z36_DataVersColumn), value, Me.dt760_180.Z36_DataVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z37_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z37_PeriodoColumn), Me.dt760_180.Z37_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_PeriodoColumn), value, Me.dt760_180.Z37_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z37_Plusval() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_PlusvalColumn), Me.dt760_180.Z37_PlusvalColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_PlusvalColumn), value, Me.dt760_180.Z37_PlusvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z37_Plusval(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_PlusvalColumn), Me.dt760_180.Z37_PlusvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z37_ImpSost() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_ImpSostColumn), Me.dt760_180.Z37_ImpSostColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_ImpSostColumn), value, Me.dt760_180.Z37_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z37_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_ImpSostColumn), Me.dt760_180.Z37_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z37_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_CreImpColumn), Me.dt760_180.Z37_CreImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_CreImpColumn), value, Me.dt760_180.Z37_CreImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z37_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_CreImpColumn), Me.dt760_180.Z37_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z37_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_ImpVersColumn), Me.dt760_180.Z37_ImpVersColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_ImpVersColumn), value, Me.dt760_180.Z37_ImpVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z37_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_ImpVersColumn), Me.dt760_180.Z37_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z37_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_InteressiColumn), Me.dt760_180.Z37_InteressiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_InteressiColumn), value, Me.dt760_180.Z37_InteressiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z37_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z37_InteressiColumn), Me.dt760_180.Z37_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z37_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z37_RavvedimentoColumn), Me.dt760_180.Z37_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_RavvedimentoColumn), value, Me.dt760_180.Z37_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z37_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z37_NoteColumn), Me.dt760_180.Z37_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_NoteColumn), value, Me.dt760_180.Z37_NoteColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z37_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z37_CodTribColumn), Me.dt760_180.Z37_CodTribColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_CodTribColumn), value, Me.dt760_180.Z37_CodTribColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z37_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z37_DataVersColumn), Me.dt760_180.Z37_DataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z37_DataVersColumn), value, Me.dt760_180.Z37_DataVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z38_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z38_PeriodoColumn), Me.dt760_180.Z38_PeriodoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_PeriodoColumn), value, Me.dt760_180.Z38_PeriodoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z38_Plusval() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_PlusvalColumn), Me.dt760_180.Z38_PlusvalColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_PlusvalColumn), value, Me.dt760_180.Z38_PlusvalColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z38_Plusval(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_PlusvalColumn), Me.dt760_180.Z38_PlusvalColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z38_ImpSost() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_ImpSostColumn), Me.dt760_180.Z38_ImpSostColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_ImpSostColumn), value, Me.dt760_180.Z38_ImpSostColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z38_ImpSost(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_ImpSostColumn), Me.dt760_180.Z38_ImpSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z38_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_CreImpColumn), Me.dt760_180.Z38_CreImpColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_CreImpColumn), value, Me.dt760_180.Z38_CreImpColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z38_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_CreImpColumn), Me.dt760_180.Z38_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z38_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_ImpVersColumn), Me.dt760_180.Z38_ImpVersColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_ImpVersColumn), value, Me.dt760_180.Z38_ImpVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z38_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_ImpVersColumn), Me.dt760_180.Z38_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z38_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_InteressiColumn), Me.dt760_180.Z38_InteressiColumn.ColumnName, false)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_InteressiColumn), value, Me.dt760_180.Z38_InteressiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property Z38_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z38_InteressiColumn), Me.dt760_180.Z38_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Z38_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z38_RavvedimentoColumn), Me.dt760_180.Z38_RavvedimentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_RavvedimentoColumn), value, Me.dt760_180.Z38_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Z38_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z38_NoteColumn), Me.dt760_180.Z38_NoteColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt760_180.Z38_NoteColumn), value, Me.dt760_180.Z38_NoteColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
