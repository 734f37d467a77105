Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_088Row
        Inherits DataRowBase

        Public Property ChkLstA_ProdAgricYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstA_ProdAgricYesColumn), Me.dtIVA_088.ChkLstA_ProdAgricYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstA_ProdAgricYesColumn), value, Me.dtIVA_088.ChkLstA_ProdAgricYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstA_ProdAgricNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstA_ProdAgricNoColumn), Me.dtIVA_088.ChkLstA_ProdAgricNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstA_ProdAgricNoColumn), value, Me.dtIVA_088.ChkLstA_ProdAgricNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstA_CredIvaYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstA_CredIvaYesColumn), Me.dtIVA_088.ChkLstA_CredIvaYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstA_CredIvaYesColumn), value, Me.dtIVA_088.ChkLstA_CredIvaYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstA_CredIvaNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstA_CredIvaNoColumn), Me.dtIVA_088.ChkLstA_CredIvaNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstA_CredIvaNoColumn), value, Me.dtIVA_088.ChkLstA_CredIvaNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_SoleFattureYe() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn), Me.dtIVA_088.ChkLst_SoleFattureYeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_SoleFattureYeColumn), value, Me.dtIVA_088.ChkLst_SoleFattureYeColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_SoleFattureNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn), Me.dtIVA_088.ChkLst_SoleFattureNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLst_SoleFattureNoColumn), value, Me.dtIVA_088.ChkLst_SoleFattureNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_EsportYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_EsportYesColumn), Me.dtIVA_088.ChkLstB_EsportYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_EsportYesColumn), value, Me.dtIVA_088.ChkLstB_EsportYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_EsportNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_EsportNoColumn), Me.dtIVA_088.ChkLstB_EsportNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_EsportNoColumn), value, Me.dtIVA_088.ChkLstB_EsportNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_SocOpYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn), Me.dtIVA_088.ChkLstB_SocOpYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_SocOpYesColumn), value, Me.dtIVA_088.ChkLstB_SocOpYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_SocOpNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn), Me.dtIVA_088.ChkLstB_SocOpNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_SocOpNoColumn), value, Me.dtIVA_088.ChkLstB_SocOpNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_IvaDov() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_088.ChkLstB_IvaDovColumn), Me.dtIVA_088.ChkLstB_IvaDovColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_088.ChkLstB_IvaDovColumn), value, Me.dtIVA_088.ChkLstB_IvaDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ChkLstB_IvaDov(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_088.ChkLstB_IvaDovColumn), Me.dtIVA_088.ChkLstB_IvaDovColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ChkLstB_ContabYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_ContabYesColumn), Me.dtIVA_088.ChkLstB_ContabYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_ContabYesColumn), value, Me.dtIVA_088.ChkLstB_ContabYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_ContabNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_ContabNoColumn), Me.dtIVA_088.ChkLstB_ContabNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_ContabNoColumn), value, Me.dtIVA_088.ChkLstB_ContabNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_RegistriYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn), Me.dtIVA_088.ChkLstB_RegistriYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_RegistriYesColumn), value, Me.dtIVA_088.ChkLstB_RegistriYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_RegistriNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn), Me.dtIVA_088.ChkLstB_RegistriNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_RegistriNoColumn), value, Me.dtIVA_088.ChkLstB_RegistriNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_DefinitYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn), Me.dtIVA_088.ChkLstB_DefinitYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_DefinitYesColumn), value, Me.dtIVA_088.ChkLstB_DefinitYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_DefinitNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn), Me.dtIVA_088.ChkLstB_DefinitNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_DefinitNoColumn), value, Me.dtIVA_088.ChkLstB_DefinitNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_LiquidYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn), Me.dtIVA_088.ChkLstB_LiquidYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_LiquidYesColumn), value, Me.dtIVA_088.ChkLstB_LiquidYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_LiquidNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn), Me.dtIVA_088.ChkLstB_LiquidNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_LiquidNoColumn), value, Me.dtIVA_088.ChkLstB_LiquidNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_LiqDebYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn), Me.dtIVA_088.ChkLstB_LiqDebYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_LiqDebYesColumn), value, Me.dtIVA_088.ChkLstB_LiqDebYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_LiqDebNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn), Me.dtIVA_088.ChkLstB_LiqDebNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_LiqDebNoColumn), value, Me.dtIVA_088.ChkLstB_LiqDebNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_OrizzYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn), Me.dtIVA_088.ChkLstB_OrizzYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_OrizzYesColumn), value, Me.dtIVA_088.ChkLstB_OrizzYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_OrizzNo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn), Me.dtIVA_088.ChkLstB_OrizzNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_OrizzNoColumn), value, Me.dtIVA_088.ChkLstB_OrizzNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_ImponVEYes() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn), Me.dtIVA_088.ChkLstB_ImponVEYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_ImponVEYesColumn), value, Me.dtIVA_088.ChkLstB_ImponVEYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLstB_ImponVENo() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn), Me.dtIVA_088.ChkLstB_ImponVENoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_088.ChkLstB_ImponVENoColumn), value, Me.dtIVA_088.ChkLstB_ImponVENoColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
