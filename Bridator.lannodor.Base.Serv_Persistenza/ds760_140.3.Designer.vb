Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_140
    Inherits DataSetBase

    Partial Public Class _760_140Row
        Inherits DataRowBase

        Public Property PN1_E_daRA_Dom() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRA_DomColumn), dt760_140.PN1_E_daRA_DomColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRA_DomColumn), Value, dt760_140.PN1_E_daRA_DomColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRA_Dom(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRA_DomColumn), dt760_140.PN1_E_daRA_DomColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRA_Agr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRA_AgrColumn), dt760_140.PN1_E_daRA_AgrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRA_AgrColumn), Value, dt760_140.PN1_E_daRA_AgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRA_Agr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRA_AgrColumn), dt760_140.PN1_E_daRA_AgrColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRA_Tot() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRA_TotColumn), dt760_140.PN1_E_daRA_TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRA_TotColumn), Value, dt760_140.PN1_E_daRA_TotColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRA_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRA_TotColumn), dt760_140.PN1_E_daRA_TotColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRB() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRBColumn), dt760_140.PN1_E_daRBColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRBColumn), Value, dt760_140.PN1_E_daRBColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRB(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRBColumn), dt760_140.PN1_E_daRBColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRC() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRCColumn), dt760_140.PN1_E_daRCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRCColumn), Value, dt760_140.PN1_E_daRCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRC(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRCColumn), dt760_140.PN1_E_daRCColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRD() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRDColumn), dt760_140.PN1_E_daRDColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRDColumn), Value, dt760_140.PN1_E_daRDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRD(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRDColumn), dt760_140.PN1_E_daRDColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRE() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daREColumn), dt760_140.PN1_E_daREColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daREColumn), Value, dt760_140.PN1_E_daREColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRE(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daREColumn), dt760_140.PN1_E_daREColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRF() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRFColumn), dt760_140.PN1_E_daRFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRFColumn), Value, dt760_140.PN1_E_daRFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRF(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRFColumn), dt760_140.PN1_E_daRFColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRG() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRGColumn), dt760_140.PN1_E_daRGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRGColumn), Value, dt760_140.PN1_E_daRGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRG(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRGColumn), dt760_140.PN1_E_daRGColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRH() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRHColumn), dt760_140.PN1_E_daRHColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRHColumn), Value, dt760_140.PN1_E_daRHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRHColumn), dt760_140.PN1_E_daRHColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRL_I() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_IColumn), dt760_140.PN1_E_daRL_IColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRL_IColumn), Value, dt760_140.PN1_E_daRL_IColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRL_I(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_IColumn), dt760_140.PN1_E_daRL_IColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRL_II() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_IIColumn), dt760_140.PN1_E_daRL_IIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRL_IIColumn), Value, dt760_140.PN1_E_daRL_IIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRL_II(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRL_IIColumn), dt760_140.PN1_E_daRL_IIColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRT36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRT36Column), dt760_140.PN1_E_daRT36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRT36Column), Value, dt760_140.PN1_E_daRT36Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRT36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRT36Column), dt760_140.PN1_E_daRT36Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRT87() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRT87Column), dt760_140.PN1_E_daRT87Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRT87Column), Value, dt760_140.PN1_E_daRT87Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRT87(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRT87Column), dt760_140.PN1_E_daRT87Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRHPart() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRHPartColumn), dt760_140.PN1_E_daRHPartColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRHPartColumn), Value, dt760_140.PN1_E_daRHPartColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRHPart(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRHPartColumn), dt760_140.PN1_E_daRHPartColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_daRN13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRN13Column), dt760_140.PN1_E_daRN13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_daRN13Column), Value, dt760_140.PN1_E_daRN13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_daRN13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_daRN13Column), dt760_140.PN1_E_daRN13Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_Rimb() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_RimbColumn), dt760_140.PN1_E_RimbColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_RimbColumn), Value, dt760_140.PN1_E_RimbColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_Rimb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_RimbColumn), dt760_140.PN1_E_RimbColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property PN1_E_StartUp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_StartUpColumn), dt760_140.PN1_E_StartUpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_140.PN1_E_StartUpColumn), Value, dt760_140.PN1_E_StartUpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property PN1_E_StartUp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_140.PN1_E_StartUpColumn), dt760_140.PN1_E_StartUpColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
