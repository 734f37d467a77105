Option Strict Off
Option Explicit On

Imports System

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase


    Partial Public Class _760_032Row
        Inherits DataRowBase

        Public Property Q6BS_Alt_S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_DebColumn), dt760_032.Q6BS_Alt_S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q6BS_Alt_S_DebColumn), value, dt760_032.Q6BS_Alt_S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_DebColumn), dt760_032.Q6BS_Alt_S_DebColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q6BS_Alt_S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_RimbColumn), dt760_032.Q6BS_Alt_S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q6BS_Alt_S_RimbColumn), value, dt760_032.Q6BS_Alt_S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_RimbColumn), dt760_032.Q6BS_Alt_S_RimbColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q6BS_Alt_S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_CompColumn), dt760_032.Q6BS_Alt_S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q6BS_Alt_S_CompColumn), value, dt760_032.Q6BS_Alt_S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_CompColumn), dt760_032.Q6BS_Alt_S_CompColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q6BS_Alt_S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_EccColumn), dt760_032.Q6BS_Alt_S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q6BS_Alt_S_EccColumn), value, dt760_032.Q6BS_Alt_S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q6BS_Alt_S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_EccColumn), dt760_032.Q6BS_Alt_S_EccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q6BS_Alt_S_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_CredTraColumn), dt760_032.Q6BS_Alt_S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q6BS_Alt_S_CredTraColumn), value, dt760_032.Q6BS_Alt_S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q6BS_Alt_S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q6BS_Alt_S_CredTraColumn), dt760_032.Q6BS_Alt_S_CredTraColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q9S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_DebColumn), dt760_032.Q9S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q9S_DebColumn), value, dt760_032.Q9S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q9S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_DebColumn), dt760_032.Q9S_DebColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q9S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_RimbColumn), dt760_032.Q9S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q9S_RimbColumn), value, dt760_032.Q9S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q9S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_RimbColumn), dt760_032.Q9S_RimbColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q9S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_CompColumn), dt760_032.Q9S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q9S_CompColumn), value, dt760_032.Q9S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q9S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_CompColumn), dt760_032.Q9S_CompColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q9S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_EccColumn), dt760_032.Q9S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q9S_EccColumn), value, dt760_032.Q9S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q9S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_EccColumn), dt760_032.Q9S_EccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q9S_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_CredTraColumn), dt760_032.Q9S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q9S_CredTraColumn), value, dt760_032.Q9S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q9S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q9S_CredTraColumn), dt760_032.Q9S_CredTraColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q10S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_DebColumn), dt760_032.Q10S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q10S_DebColumn), value, dt760_032.Q10S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q10S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_DebColumn), dt760_032.Q10S_DebColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q10S_Rimb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_RimbColumn), dt760_032.Q10S_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q10S_RimbColumn), value, dt760_032.Q10S_RimbColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q10S_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_RimbColumn), dt760_032.Q10S_RimbColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q10S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_CompColumn), dt760_032.Q10S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q10S_CompColumn), value, dt760_032.Q10S_CompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q10S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_CompColumn), dt760_032.Q10S_CompColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q10S_Ecc() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_EccColumn), dt760_032.Q10S_EccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q10S_EccColumn), value, dt760_032.Q10S_EccColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q10S_Ecc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_EccColumn), dt760_032.Q10S_EccColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q10S_CredTra() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_CredTraColumn), dt760_032.Q10S_CredTraColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q10S_CredTraColumn), value, dt760_032.Q10S_CredTraColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q10S_CredTra(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_CredTraColumn), dt760_032.Q10S_CredTraColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q10S_DiCuiRQ42() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_DiCuiRQ42Column), dt760_032.Q10S_DiCuiRQ42Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q10S_DiCuiRQ42Column), value, dt760_032.Q10S_DiCuiRQ42Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q10S_DiCuiRQ42(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q10S_DiCuiRQ42Column), dt760_032.Q10S_DiCuiRQ42Column.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q11S_Deb() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11S_DebColumn), dt760_032.Q11S_DebColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q11S_DebColumn), value, dt760_032.Q11S_DebColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Q11S_Deb(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11S_DebColumn), dt760_032.Q11S_DebColumn.ColumnName, bolNegative)
            End Get

        End Property


        Public Property Q11S_Cred() As Long
            Get
                Return GetFieldlong(Me(dt760_032.Q11S_CredColumn), dt760_032.Q11S_CredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_032.Q11S_CredColumn), value, dt760_032.Q11S_CredColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
