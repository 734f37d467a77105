Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_032
    Inherits DataSetBase



    Partial Public Class _760_032Row
        Inherits DataRowBase

#Region "Variables"
#End Region

#Region "Column M2_Rimb Property"
        Public Property M2_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_RimbColumn), dt760_032.M2_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M2_RimbColumn), Value, dt760_032.M2_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_RimbColumn), dt760_032.M2_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M2_Comp Property"
        Public Property M2_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_CompColumn), dt760_032.M2_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M2_CompColumn), Value, dt760_032.M2_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_CompColumn), dt760_032.M2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M2_ImpDaVers Property"
        Public Property M2_ImpDaVers() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_ImpDaVersColumn), dt760_032.M2_ImpDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M2_ImpDaVersColumn), Value, dt760_032.M2_ImpDaVersColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_ImpDaVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_ImpDaVersColumn), dt760_032.M2_ImpDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M2_Ecc Property"
        Public Property M2_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_EccColumn), dt760_032.M2_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M2_EccColumn), Value, dt760_032.M2_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M2_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M2_EccColumn), dt760_032.M2_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M3_Deb Property"
        Public Property M3_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_DebColumn), dt760_032.M3_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M3_DebColumn), Value, dt760_032.M3_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_DebColumn), dt760_032.M3_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M3_Rimb Property"
        Public Property M3_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_RimbColumn), dt760_032.M3_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M3_RimbColumn), Value, dt760_032.M3_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_RimbColumn), dt760_032.M3_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M3_Comp Property"
        Public Property M3_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_CompColumn), dt760_032.M3_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M3_CompColumn), Value, dt760_032.M3_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_CompColumn), dt760_032.M3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column M3_Ecc Property"
        Public Property M3_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_EccColumn), dt760_032.M3_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.M3_EccColumn), Value, dt760_032.M3_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property M3_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.M3_EccColumn), dt760_032.M3_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q3E_Deb Property"
        Public Property Q3E_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_DebColumn), dt760_032.Q3E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q3E_DebColumn), Value, dt760_032.Q3E_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_DebColumn), dt760_032.Q3E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q3E_Rimb Property"
        Public Property Q3E_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_RimbColumn), dt760_032.Q3E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q3E_RimbColumn), Value, dt760_032.Q3E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_RimbColumn), dt760_032.Q3E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q3E_Comp Property"
        Public Property Q3E_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_CompColumn), dt760_032.Q3E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q3E_CompColumn), Value, dt760_032.Q3E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_CompColumn), dt760_032.Q3E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q3E_Ecc Property"
        Public Property Q3E_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_EccColumn), dt760_032.Q3E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q3E_EccColumn), Value, dt760_032.Q3E_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q3E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q3E_EccColumn), dt760_032.Q3E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q4E_Deb Property"
        Public Property Q4E_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_DebColumn), dt760_032.Q4E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q4E_DebColumn), Value, dt760_032.Q4E_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_DebColumn), dt760_032.Q4E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q4E_Rimb Property"
        Public Property Q4E_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_RimbColumn), dt760_032.Q4E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q4E_RimbColumn), Value, dt760_032.Q4E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_RimbColumn), dt760_032.Q4E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q4E_Comp Property"
        Public Property Q4E_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_CompColumn), dt760_032.Q4E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q4E_CompColumn), Value, dt760_032.Q4E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_CompColumn), dt760_032.Q4E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q4E_Ecc Property"
        Public Property Q4E_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_EccColumn), dt760_032.Q4E_EccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q4E_EccColumn), Value, dt760_032.Q4E_EccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q4E_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q4E_EccColumn), dt760_032.Q4E_EccColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q12E_Deb Property"
        Public Property Q12E_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_DebColumn), dt760_032.Q12E_DebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12E_DebColumn), Value, dt760_032.Q12E_DebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12E_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_DebColumn), dt760_032.Q12E_DebColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q12E_Cred Property"
        Public Property Q12E_Cred() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_CredColumn), dt760_032.Q12E_CredColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12E_CredColumn), Value, dt760_032.Q12E_CredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12E_Cred(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_CredColumn), dt760_032.Q12E_CredColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region "Column Q12E_Rimb Property"
        Public Property Q12E_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_RimbColumn), dt760_032.Q12E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_032.Q12E_RimbColumn), Value, dt760_032.Q12E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q12E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q12E_RimbColumn), dt760_032.Q12E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

    End Class

End Class
