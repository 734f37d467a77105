Imports System
Imports System.ComponentModel

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_184
    Inherits DataSetBase

    Partial Public Class _760_184Row
        Inherits DataRowBase

        Public Property Z15_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z15_PeriodoColumn), dt760_184.Z15_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z15_PeriodoColumn), value, dt760_184.Z15_PeriodoColumn.ColumnName)
            End Set
        End Property
        Public Property Z15_Ritenute() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_RitenuteColumn), dt760_184.Z15_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z15_RitenuteColumn), value, dt760_184.Z15_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z15_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_RitenuteColumn), dt760_184.Z15_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z15_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_CreImpColumn), dt760_184.Z15_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z15_CreImpColumn), value, dt760_184.Z15_CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z15_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_CreImpColumn), dt760_184.Z15_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z15_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_ImpVersColumn), dt760_184.Z15_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z15_ImpVersColumn), value, dt760_184.Z15_ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z15_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_ImpVersColumn), dt760_184.Z15_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z15_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_InteressiColumn), dt760_184.Z15_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z15_InteressiColumn), value, dt760_184.Z15_InteressiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z15_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z15_InteressiColumn), dt760_184.Z15_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z15_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z15_RavvedimentoColumn), dt760_184.Z15_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z15_RavvedimentoColumn), value, dt760_184.Z15_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        Public Property Z15_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z15_NoteColumn), dt760_184.Z15_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z15_NoteColumn), value, dt760_184.Z15_NoteColumn.ColumnName)
            End Set
        End Property
        Public Property Z15_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z15_CodTribColumn), dt760_184.Z15_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z15_CodTribColumn), value, dt760_184.Z15_CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property Z15_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_184.Z15_DataVersColumn), dt760_184.Z15_DataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z15_DataVersColumn), value, dt760_184.Z15_DataVersColumn.ColumnName)
            End Set
        End Property
        Public Property Z16_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z16_PeriodoColumn), dt760_184.Z16_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z16_PeriodoColumn), value, dt760_184.Z16_PeriodoColumn.ColumnName)
            End Set
        End Property
        Public Property Z16_Ritenute() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_RitenuteColumn), dt760_184.Z16_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z16_RitenuteColumn), value, dt760_184.Z16_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z16_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_RitenuteColumn), dt760_184.Z16_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z16_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_CreImpColumn), dt760_184.Z16_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z16_CreImpColumn), value, dt760_184.Z16_CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z16_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_CreImpColumn), dt760_184.Z16_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z16_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_ImpVersColumn), dt760_184.Z16_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z16_ImpVersColumn), value, dt760_184.Z16_ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z16_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_ImpVersColumn), dt760_184.Z16_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z16_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_InteressiColumn), dt760_184.Z16_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z16_InteressiColumn), value, dt760_184.Z16_InteressiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z16_Interessi(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z16_InteressiColumn), dt760_184.Z16_InteressiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z16_Ravvedimento() As String
            Get
                Return GetFieldString(Me(dt760_184.Z16_RavvedimentoColumn), dt760_184.Z16_RavvedimentoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z16_RavvedimentoColumn), value, dt760_184.Z16_RavvedimentoColumn.ColumnName)
            End Set
        End Property
        Public Property Z16_Note() As String
            Get
                Return GetFieldString(Me(dt760_184.Z16_NoteColumn), dt760_184.Z16_NoteColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z16_NoteColumn), value, dt760_184.Z16_NoteColumn.ColumnName)
            End Set
        End Property
        Public Property Z16_CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_184.Z16_CodTribColumn), dt760_184.Z16_CodTribColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z16_CodTribColumn), value, dt760_184.Z16_CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property Z16_DataVers() As String
            Get
                Return GetFieldString(Me(dt760_184.Z16_DataVersColumn), dt760_184.Z16_DataVersColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z16_DataVersColumn), value, dt760_184.Z16_DataVersColumn.ColumnName)
            End Set
        End Property
        Public Property Z17_Periodo() As String
            Get
                Return GetFieldString(Me(dt760_184.Z17_PeriodoColumn), dt760_184.Z17_PeriodoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Of String)(Me(dt760_184.Z17_PeriodoColumn), value, dt760_184.Z17_PeriodoColumn.ColumnName)
            End Set
        End Property
        Public Property Z17_Ritenute() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_RitenuteColumn), dt760_184.Z17_RitenuteColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z17_RitenuteColumn), value, dt760_184.Z17_RitenuteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z17_Ritenute(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_RitenuteColumn), dt760_184.Z17_RitenuteColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z17_CreImp() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_CreImpColumn), dt760_184.Z17_CreImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z17_CreImpColumn), value, dt760_184.Z17_CreImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z17_CreImp(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_CreImpColumn), dt760_184.Z17_CreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z17_ImpVers() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_ImpVersColumn), dt760_184.Z17_ImpVersColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z17_ImpVersColumn), value, dt760_184.Z17_ImpVersColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Z17_ImpVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_ImpVersColumn), dt760_184.Z17_ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Z17_Interessi() As Decimal
            Get
                Return GetFieldDec(Me(dt760_184.Z17_InteressiColumn), dt760_184.Z17_InteressiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Of Decimal)(Me(dt760_184.Z17_InteressiColumn), value, dt760_184.Z17_InteressiColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
