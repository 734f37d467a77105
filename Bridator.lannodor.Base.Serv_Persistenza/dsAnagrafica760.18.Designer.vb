Option Strict Off

Imports System

Partial Public Class dsAnagrafica760
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ChkLst_AmmYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_AmmYesColumn), dt760_088.ChkLst_AmmYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_AmmYesColumn), value, dt760_088.ChkLst_AmmYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AmmNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_AmmNoColumn), dt760_088.ChkLst_AmmNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_AmmNoColumn), value, dt760_088.ChkLst_AmmNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_AmmUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_AmmUnNecColumn), dt760_088.ChkLst_AmmUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_AmmUnNecColumn), value, dt760_088.ChkLst_AmmUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PartYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_PartYesColumn), dt760_088.ChkLst_PartYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_PartYesColumn), value, dt760_088.ChkLst_PartYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PartNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_PartNoColumn), dt760_088.ChkLst_PartNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_PartNoColumn), value, dt760_088.ChkLst_PartNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PartUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_PartUnNecColumn), dt760_088.ChkLst_PartUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_PartUnNecColumn), value, dt760_088.ChkLst_PartUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraDaF24Yes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraDaF24YesColumn), dt760_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraDaF24YesColumn), value, dt760_088.ChkLst_TraDaF24YesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraDaF24No() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraDaF24NoColumn), dt760_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraDaF24NoColumn), value, dt760_088.ChkLst_TraDaF24NoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraDaF24UnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraDaF24UnNecColumn), dt760_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraDaF24UnNecColumn), value, dt760_088.ChkLst_TraDaF24UnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_QuaVarYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_QuaVarYesColumn), dt760_088.ChkLst_QuaVarYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_QuaVarYesColumn), value, dt760_088.ChkLst_QuaVarYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_QuaVarNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_QuaVarNoColumn), dt760_088.ChkLst_QuaVarNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_QuaVarNoColumn), value, dt760_088.ChkLst_QuaVarNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_QuaVarUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_QuaVarUnNecColumn), dt760_088.ChkLst_QuaVarUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_QuaVarUnNecColumn), value, dt760_088.ChkLst_QuaVarUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_GetImmoYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_GetImmoYesColumn), dt760_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_GetImmoYesColumn), value, dt760_088.ChkLst_GetImmoYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_GetImmoNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_GetImmoNoColumn), dt760_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_GetImmoNoColumn), value, dt760_088.ChkLst_GetImmoNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_GetImmoUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_GetImmoUnNecColumn), dt760_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_GetImmoUnNecColumn), value, dt760_088.ChkLst_GetImmoUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraIvaYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraIvaYesColumn), dt760_088.ChkLst_TraIvaYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraIvaYesColumn), value, dt760_088.ChkLst_TraIvaYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraIvaNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraIvaNoColumn), dt760_088.ChkLst_TraIvaNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraIvaNoColumn), value, dt760_088.ChkLst_TraIvaNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraIvaUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraIvaUnNecColumn), dt760_088.ChkLst_TraIvaUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraIvaUnNecColumn), value, dt760_088.ChkLst_TraIvaUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraImpYesColumn), dt760_088.ChkLst_TraImpYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraImpYesColumn), value, dt760_088.ChkLst_TraImpYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraImpNoColumn), dt760_088.ChkLst_TraImpNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraImpNoColumn), value, dt760_088.ChkLst_TraImpNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraImpUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraImpUnNecColumn), dt760_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraImpUnNecColumn), value, dt760_088.ChkLst_TraImpUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraBilYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraBilYesColumn), dt760_088.ChkLst_TraBilYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraBilYesColumn), value, dt760_088.ChkLst_TraBilYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraBilNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraBilNoColumn), dt760_088.ChkLst_TraBilNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraBilNoColumn), value, dt760_088.ChkLst_TraBilNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraBilUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraBilUnNecColumn), dt760_088.ChkLst_TraBilUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraBilUnNecColumn), value, dt760_088.ChkLst_TraBilUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraContYes() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraContYesColumn), dt760_088.ChkLst_TraContYesColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraContYesColumn), value, dt760_088.ChkLst_TraContYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraContNo() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraContNoColumn), dt760_088.ChkLst_TraContNoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraContNoColumn), value, dt760_088.ChkLst_TraContNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_TraContUnNec() As String
            Get
                Return Me.GetFieldString(Me(dt760_088.ChkLst_TraContUnNecColumn), dt760_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt760_088.ChkLst_TraContUnNecColumn), value, dt760_088.ChkLst_TraContUnNecColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
