Partial Public Class ds760_180
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_180Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property Z29_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z29_CodTribColumn), Me.dt760_180.Z29_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z29_CodTribColumn), Value, Me.dt760_180.Z29_CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property Z29_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z29_DataVersColumn), Me.dt760_180.Z29_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z29_DataVersColumn), Value, Me.dt760_180.Z29_DataVersColumn.ColumnName)
            End Set
        End Property
        Public Property Z30_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z30_PeriodoColumn), Me.dt760_180.Z30_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z30_PeriodoColumn), Value, Me.dt760_180.Z30_PeriodoColumn.ColumnName)
            End Set
        End Property
        Public Property Z30_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_RitenuteColumn), Me.dt760_180.Z30_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z30_RitenuteColumn), Value, Me.dt760_180.Z30_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z30_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_RitenuteColumn), Me.dt760_180.Z30_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z30_Restituzioni() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_RestituzioniColumn), Me.dt760_180.Z30_RestituzioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z30_RestituzioniColumn), Value, Me.dt760_180.Z30_RestituzioniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z30_Restituzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_RestituzioniColumn), Me.dt760_180.Z30_RestituzioniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z30_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_CreImpColumn), Me.dt760_180.Z30_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z30_CreImpColumn), Value, Me.dt760_180.Z30_CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z30_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_CreImpColumn), Me.dt760_180.Z30_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z30_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_ImpVersColumn), Me.dt760_180.Z30_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z30_ImpVersColumn), Value, Me.dt760_180.Z30_ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z30_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_ImpVersColumn), Me.dt760_180.Z30_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z30_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_InteressiColumn), Me.dt760_180.Z30_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z30_InteressiColumn), Value, Me.dt760_180.Z30_InteressiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z30_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z30_InteressiColumn), Me.dt760_180.Z30_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z30_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z30_RavvedimentoColumn), Me.dt760_180.Z30_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z30_RavvedimentoColumn), Value, Me.dt760_180.Z30_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        Public Property Z30_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z30_NoteColumn), Me.dt760_180.Z30_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z30_NoteColumn), Value, Me.dt760_180.Z30_NoteColumn.ColumnName)
            End Set
        End Property
        Public Property Z30_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z30_CodTribColumn), Me.dt760_180.Z30_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z30_CodTribColumn), Value, Me.dt760_180.Z30_CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property Z30_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z30_DataVersColumn), Me.dt760_180.Z30_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z30_DataVersColumn), Value, Me.dt760_180.Z30_DataVersColumn.ColumnName)
            End Set
        End Property
        Public Property Z31_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z31_PeriodoColumn), Me.dt760_180.Z31_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z31_PeriodoColumn), Value, Me.dt760_180.Z31_PeriodoColumn.ColumnName)
            End Set
        End Property
        Public Property Z31_Ritenute() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_RitenuteColumn), Me.dt760_180.Z31_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z31_RitenuteColumn), Value, Me.dt760_180.Z31_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_RitenuteColumn), Me.dt760_180.Z31_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31_Restituzioni() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_RestituzioniColumn), Me.dt760_180.Z31_RestituzioniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z31_RestituzioniColumn), Value, Me.dt760_180.Z31_RestituzioniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31_Restituzioni(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_RestituzioniColumn), Me.dt760_180.Z31_RestituzioniColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31_CreImp() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_CreImpColumn), Me.dt760_180.Z31_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z31_CreImpColumn), Value, Me.dt760_180.Z31_CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_CreImpColumn), Me.dt760_180.Z31_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31_ImpVers() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_ImpVersColumn), Me.dt760_180.Z31_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z31_ImpVersColumn), Value, Me.dt760_180.Z31_ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_ImpVersColumn), Me.dt760_180.Z31_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31_Interessi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_InteressiColumn), Me.dt760_180.Z31_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(Me(Me.dt760_180.Z31_InteressiColumn), Value, Me.dt760_180.Z31_InteressiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z31_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt760_180.Z31_InteressiColumn), Me.dt760_180.Z31_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z31_Ravvedimento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z31_RavvedimentoColumn), Me.dt760_180.Z31_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z31_RavvedimentoColumn), Value, Me.dt760_180.Z31_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        Public Property Z31_Note() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z31_NoteColumn), Me.dt760_180.Z31_NoteColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z31_NoteColumn), Value, Me.dt760_180.Z31_NoteColumn.ColumnName)
            End Set
        End Property
        Public Property Z31_CodTrib() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z31_CodTribColumn), Me.dt760_180.Z31_CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z31_CodTribColumn), Value, Me.dt760_180.Z31_CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property Z31_DataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z31_DataVersColumn), Me.dt760_180.Z31_DataVersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z31_DataVersColumn), Value, Me.dt760_180.Z31_DataVersColumn.ColumnName)
            End Set
        End Property
        Public Property Z32_Periodo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_180.Z32_PeriodoColumn), Me.dt760_180.Z32_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_180.Z32_PeriodoColumn), Value, Me.dt760_180.Z32_PeriodoColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
