Option Strict Off
Option Explicit On

Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_155Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property W2_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.W2_DaVersareColumn), dt760_155.W2_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property W_DaVersare() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.W_DaVersareColumn), dt760_155.W_DaVersareColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.W_DaVersareColumn), Value, dt760_155.W_DaVersareColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property W_DaVersare(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.W_DaVersareColumn), dt760_155.W_DaVersareColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_Acc1_Vers() As String
            Get
                Return GetFieldString(Me(dt760_155.X_Acc1_VersColumn), dt760_155.X_Acc1_VersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.X_Acc1_VersColumn), Value, dt760_155.X_Acc1_VersColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina_I() As String
            Get
                Return GetFieldString(Me(dt760_155.X_Ridetermina_IColumn), dt760_155.X_Ridetermina_IColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.X_Ridetermina_IColumn), Value, dt760_155.X_Ridetermina_IColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina() As String
            Get
                Return GetFieldString(Me(dt760_155.X_RideterminaColumn), dt760_155.X_RideterminaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.X_RideterminaColumn), Value, dt760_155.X_RideterminaColumn.ColumnName)
            End Set
        End Property

        Public Property X_AccRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_AccRidColumn), dt760_155.X_AccRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.X_AccRidColumn), Value, dt760_155.X_AccRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_AccRidColumn), dt760_155.X_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IAccDovRidColumn), dt760_155.X_IAccDovRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.X_IAccDovRidColumn), Value, dt760_155.X_IAccDovRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IAccDovRidColumn), dt760_155.X_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IIAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IIAccDovRidColumn), dt760_155.X_IIAccDovRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.X_IIAccDovRidColumn), Value, dt760_155.X_IIAccDovRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IIAccDovRidColumn), dt760_155.X_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IAccDaVersRidColumn), dt760_155.X_IAccDaVersRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.X_IAccDaVersRidColumn), Value, dt760_155.X_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IAccDaVersRidColumn), dt760_155.X_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_IIAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IIAccDaVersRidColumn), dt760_155.X_IIAccDaVersRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.X_IIAccDaVersRidColumn), Value, dt760_155.X_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property X_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_IIAccDaVersRidColumn), dt760_155.X_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IAccVers_Rid_Vers() As String
            Get
                Return GetFieldString(Me(dt760_155.I_IAccVers_Rid_VersColumn), dt760_155.I_IAccVers_Rid_VersColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.I_IAccVers_Rid_VersColumn), Value, dt760_155.I_IAccVers_Rid_VersColumn.ColumnName)
            End Set
        End Property

        Public Property I_Ridetermina_I() As String
            Get
                Return GetFieldString(Me(dt760_155.I_Ridetermina_IColumn), dt760_155.I_Ridetermina_IColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.I_Ridetermina_IColumn), Value, dt760_155.I_Ridetermina_IColumn.ColumnName)
            End Set
        End Property

        Public Property I_Ridetermina() As String
            Get
                Return GetFieldString(Me(dt760_155.I_RideterminaColumn), dt760_155.I_RideterminaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.I_RideterminaColumn), Value, dt760_155.I_RideterminaColumn.ColumnName)
            End Set
        End Property

        Public Property I_AccRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_AccRidColumn), dt760_155.I_AccRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_AccRidColumn), Value, dt760_155.I_AccRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_AccRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_AccRidColumn), dt760_155.I_AccRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccDovRidColumn), dt760_155.I_IAccDovRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IAccDovRidColumn), Value, dt760_155.I_IAccDovRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccDovRidColumn), dt760_155.I_IAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IIAccDovRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccDovRidColumn), dt760_155.I_IIAccDovRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IIAccDovRidColumn), Value, dt760_155.I_IIAccDovRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccDovRidColumn), dt760_155.I_IIAccDovRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccDaVersRidColumn), dt760_155.I_IAccDaVersRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IAccDaVersRidColumn), Value, dt760_155.I_IAccDaVersRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IAccDaVersRidColumn), dt760_155.I_IAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IIAccDaVersRid() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccDaVersRidColumn), dt760_155.I_IIAccDaVersRidColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.I_IIAccDaVersRidColumn), Value, dt760_155.I_IIAccDaVersRidColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.I_IIAccDaVersRidColumn), dt760_155.I_IIAccDaVersRidColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X_Acc1_2004Imp_M_Ver() As String
            Get
                Return GetFieldString(Me(dt760_155.X_Acc1_2004Imp_M_VerColumn), dt760_155.X_Acc1_2004Imp_M_VerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.X_Acc1_2004Imp_M_VerColumn), Value, dt760_155.X_Acc1_2004Imp_M_VerColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina_I_Magg() As String
            Get
                Return GetFieldString(Me(dt760_155.X_Ridetermina_I_MaggColumn), dt760_155.X_Ridetermina_I_MaggColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.X_Ridetermina_I_MaggColumn), Value, dt760_155.X_Ridetermina_I_MaggColumn.ColumnName)
            End Set
        End Property

        Public Property X_Ridetermina_Magg() As String
            Get
                Return GetFieldString(Me(dt760_155.X_Ridetermina_MaggColumn), dt760_155.X_Ridetermina_MaggColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_155.X_Ridetermina_MaggColumn), Value, dt760_155.X_Ridetermina_MaggColumn.ColumnName)
            End Set
        End Property

        Public Property X_AccRid_Magg() As Decimal
            Get
                Return GetFieldDec(Me(dt760_155.X_AccRid_MaggColumn), dt760_155.X_AccRid_MaggColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_155.X_AccRid_MaggColumn), Value, dt760_155.X_AccRid_MaggColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
