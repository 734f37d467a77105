Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _IVA_055Row
        Inherits DataRowBase

        Public Property StatoMessaggiVA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_055.StatoMessaggiVAColumn), Me.dtIVA_055.StatoMessaggiVAColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_055.StatoMessaggiVAColumn), Value, Me.dtIVA_055.StatoMessaggiVAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_055.StatoMessaggiVEColumn), Me.dtIVA_055.StatoMessaggiVEColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_055.StatoMessaggiVEColumn), Value, Me.dtIVA_055.StatoMessaggiVEColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_055.StatoMessaggiVFColumn), Me.dtIVA_055.StatoMessaggiVFColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_055.StatoMessaggiVFColumn), Value, Me.dtIVA_055.StatoMessaggiVFColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVL_VX() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_055.StatoMessaggiVL_VXColumn), Me.dtIVA_055.StatoMessaggiVL_VXColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_055.StatoMessaggiVL_VXColumn), Value, Me.dtIVA_055.StatoMessaggiVL_VXColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiA() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_055.StatoMessaggiAColumn), Me.dtIVA_055.StatoMessaggiAColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                Me.SetField(Me(Me.dtIVA_055.StatoMessaggiAColumn), Value, Me.dtIVA_055.StatoMessaggiAColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_055.Sys_NumArcColumn), Me.dtIVA_055.Sys_NumArcColumn.ColumnName)
            End Get

            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtIVA_055.Sys_NumArcColumn), Value, Me.dtIVA_055.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_055.Sys_IdentityColumn), Me.dtIVA_055.Sys_IdentityColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dtIVA_055.Sys_IdentityColumn), Value, Me.dtIVA_055.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return Me.GetFieldInt(Me(Me.dtIVA_055.Sys_NumDicColumn), Me.dtIVA_055.Sys_NumDicColumn.ColumnName)
            End Get

            Set(ByVal Value As Integer)
                Me.SetField(Me(Me.dtIVA_055.Sys_NumDicColumn), Value, Me.dtIVA_055.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

        Public Property _IVA_001RowParent() As _IVA_001Row
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("IVA_001IVA_055")), _IVA_001Row)
            End Get

            Set(ByVal value As _IVA_001Row)
                Me.SetParentRow(value, Me.Table.ParentRelations("IVA_001IVA_055"))
            End Set
        End Property

    End Class

End Class
