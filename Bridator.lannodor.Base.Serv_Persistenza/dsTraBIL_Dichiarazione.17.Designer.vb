Option Strict Off
Option Explicit On

Imports System


Partial Public Class dsTraBIL_Dichiarazione
	Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
	
    Partial Public Class _BIL_006Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

		Public Property RiepAltreIAVI6() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI6Column), Me.dtBIL_006.RiepAltreIAVI6Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreIAVI6Column), value, Me.dtBIL_006.RiepAltreIAVI6Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreIAVI6, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreIAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI6Column), Me.dtBIL_006.RiepAltreIAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepAltreIIAVI6() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI6Column), Me.dtBIL_006.RiepAltreIIAVI6Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreIIAVI6Column), value, Me.dtBIL_006.RiepAltreIIAVI6Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreIIAVI6, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreIIAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI6Column), Me.dtBIL_006.RiepAltreIIAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepAltreIIIAVI6() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI6Column), Me.dtBIL_006.RiepAltreIIIAVI6Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreIIIAVI6Column), value, Me.dtBIL_006.RiepAltreIIIAVI6Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreIIIAVI6, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreIIIAVI6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI6Column), Me.dtBIL_006.RiepAltreIIIAVI6Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property OrigineAVI7() As String
			Get
                Return GetFieldString(Me(Me.dtBIL_006.OrigineAVI7Column), Me.dtBIL_006.OrigineAVI7Column.ColumnName)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.OrigineAVI7Column), value, Me.dtBIL_006.OrigineAVI7Column.ColumnName)
			End Set
		End Property
	
		Public Property PossibAVI7() As String
			Get
                Return GetFieldString(Me(Me.dtBIL_006.PossibAVI7Column), Me.dtBIL_006.PossibAVI7Column.ColumnName)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.PossibAVI7Column), value, Me.dtBIL_006.PossibAVI7Column.ColumnName)
			End Set
		End Property
	
		Public Property QuotaAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAVI7Column), Me.dtBIL_006.QuotaAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.QuotaAVI7Column), value, Me.dtBIL_006.QuotaAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà QuotaAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property QuotaAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAVI7Column), Me.dtBIL_006.QuotaAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepCopPerdAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI7Column), Me.dtBIL_006.RiepCopPerdAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepCopPerdAVI7Column), value, Me.dtBIL_006.RiepCopPerdAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepCopPerdAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepCopPerdAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI7Column), Me.dtBIL_006.RiepCopPerdAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepCopPerdIAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI7Column), Me.dtBIL_006.RiepCopPerdIAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepCopPerdIAVI7Column), value, Me.dtBIL_006.RiepCopPerdIAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepCopPerdIAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepCopPerdIAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIAVI7Column), Me.dtBIL_006.RiepCopPerdIAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepCopPerdIIAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI7Column), Me.dtBIL_006.RiepCopPerdIIAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepCopPerdIIAVI7Column), value, Me.dtBIL_006.RiepCopPerdIIAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepCopPerdIIAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepCopPerdIIAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIAVI7Column), Me.dtBIL_006.RiepCopPerdIIAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepCopPerdIIIAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI7Column), Me.dtBIL_006.RiepCopPerdIIIAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepCopPerdIIIAVI7Column), value, Me.dtBIL_006.RiepCopPerdIIIAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepCopPerdIIIAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepCopPerdIIIAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdIIIAVI7Column), Me.dtBIL_006.RiepCopPerdIIIAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepAltreAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI7Column), Me.dtBIL_006.RiepAltreAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreAVI7Column), value, Me.dtBIL_006.RiepAltreAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreAVI7Column), Me.dtBIL_006.RiepAltreAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepAltreIAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI7Column), Me.dtBIL_006.RiepAltreIAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreIAVI7Column), value, Me.dtBIL_006.RiepAltreIAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreIAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreIAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIAVI7Column), Me.dtBIL_006.RiepAltreIAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepAltreIIAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI7Column), Me.dtBIL_006.RiepAltreIIAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreIIAVI7Column), value, Me.dtBIL_006.RiepAltreIIAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreIIAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreIIAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIAVI7Column), Me.dtBIL_006.RiepAltreIIAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepAltreIIIAVI7() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI7Column), Me.dtBIL_006.RiepAltreIIIAVI7Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepAltreIIIAVI7Column), value, Me.dtBIL_006.RiepAltreIIIAVI7Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepAltreIIIAVI7, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepAltreIIIAVI7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepAltreIIIAVI7Column), Me.dtBIL_006.RiepAltreIIIAVI7Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property OrigineAVI8() As String
			Get
                Return GetFieldString(Me(Me.dtBIL_006.OrigineAVI8Column), Me.dtBIL_006.OrigineAVI8Column.ColumnName)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.OrigineAVI8Column), value, Me.dtBIL_006.OrigineAVI8Column.ColumnName)
			End Set
		End Property
	
		Public Property PossibAVI8() As String
			Get
                Return GetFieldString(Me(Me.dtBIL_006.PossibAVI8Column), Me.dtBIL_006.PossibAVI8Column.ColumnName)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.PossibAVI8Column), value, Me.dtBIL_006.PossibAVI8Column.ColumnName)
			End Set
		End Property
	
		Public Property QuotaAVI8() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAVI8Column), Me.dtBIL_006.QuotaAVI8Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.QuotaAVI8Column), value, Me.dtBIL_006.QuotaAVI8Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà QuotaAVI8, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property QuotaAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.QuotaAVI8Column), Me.dtBIL_006.QuotaAVI8Column.ColumnName, bolNegative)
            End Get
        End Property

		Public Property RiepCopPerdAVI8() As Long
			Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI8Column), Me.dtBIL_006.RiepCopPerdAVI8Column.ColumnName, False)
			End Get
			Set
                SetField(Me(Me.dtBIL_006.RiepCopPerdAVI8Column), value, Me.dtBIL_006.RiepCopPerdAVI8Column.ColumnName)
			End Set
		End Property
        ''' <summary>
        ''' Accesso alla proprietà RiepCopPerdAVI8, con parametro per la gestione del segno
        ''' </summary>
        ''' <param name="bolNegative">Se True inverte il segno del contenuto della proprietà</param>
        Public ReadOnly Property RiepCopPerdAVI8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtBIL_006.RiepCopPerdAVI8Column), Me.dtBIL_006.RiepCopPerdAVI8Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
