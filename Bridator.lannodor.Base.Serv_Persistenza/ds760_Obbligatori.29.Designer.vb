Partial Public Class ds760_Obbligatori
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public ReadOnly Property N6Redd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6Redd_IresColumn), Me.dt760_029.N6Redd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6ACE_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6ACE_IresColumn), Me.dt760_029.N6ACE_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6ACE_IresColumn), value, Me.dt760_029.N6ACE_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6ACE_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6ACE_IresColumn), Me.dt760_029.N6ACE_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6StartUp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6StartUp_IresColumn), Me.dt760_029.N6StartUp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6StartUp_IresColumn), value, Me.dt760_029.N6StartUp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6StartUp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6StartUp_IresColumn), Me.dt760_029.N6StartUp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6Liberalita_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6Liberalita_IresColumn), Me.dt760_029.N6Liberalita_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6Liberalita_IresColumn), value, Me.dt760_029.N6Liberalita_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6Liberalita_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6Liberalita_IresColumn), Me.dt760_029.N6Liberalita_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6ReddCompl_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6ReddCompl_IresColumn), Me.dt760_029.N6ReddCompl_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6ReddCompl_IresColumn), value, Me.dt760_029.N6ReddCompl_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6ReddCompl_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6ReddCompl_IresColumn), Me.dt760_029.N6ReddCompl_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6CredImp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6CredImp_IresColumn), Me.dt760_029.N6CredImp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6CredImp_IresColumn), value, Me.dt760_029.N6CredImp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6CredImp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6CredImp_IresColumn), Me.dt760_029.N6CredImp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N6OneriDed_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6OneriDed_IresColumn), Me.dt760_029.N6OneriDed_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6OneriDed_IresColumn), value, Me.dt760_029.N6OneriDed_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6OneriDed_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6OneriDed_IresColumn), Me.dt760_029.N6OneriDed_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6TerzoSettore_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6TerzoSettore_IresColumn), Me.dt760_029.N6TerzoSettore_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6TerzoSettore_IresColumn), value, Me.dt760_029.N6TerzoSettore_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6TerzoSettore_IresColumn), Me.dt760_029.N6TerzoSettore_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N6_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6_IresColumn), Me.dt760_029.N6_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N6_IresColumn), value, Me.dt760_029.N6_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N6_IresColumn), Me.dt760_029.N6_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7Tass_Ires As Short
            Get
                Return GetFieldShort(Me(Me.dt760_029.N7Tass_IresColumn), Me.dt760_029.N7Tass_IresColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If "0|1".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N7Tass_Ires della tabella 760_029", value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dt760_029.N7Tass_IresColumn), value, Me.dt760_029.N7Tass_IresColumn.ColumnName)
            End Set
        End Property

        Public Property N7DiCui_IresFlag As Short
            Get
                Return GetFieldShort(Me(Me.dt760_029.N7DiCui_IresFlagColumn), Me.dt760_029.N7DiCui_IresFlagColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(Me.dt760_029.N7DiCui_IresFlagColumn), value, Me.dt760_029.N7DiCui_IresFlagColumn.ColumnName)
            End Set
        End Property

        Public Property N7DiCui_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N7DiCui_IresColumn), Me.dt760_029.N7DiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N7DiCui_IresColumn), value, Me.dt760_029.N7DiCui_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7DiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N7DiCui_IresColumn), Me.dt760_029.N7DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7Ali_Ires() As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N7Ali_IresColumn), Me.dt760_029.N7Ali_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(Me.dt760_029.N7Ali_IresColumn), value, Me.dt760_029.N7Ali_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7Ali_Ires(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(Me.dt760_029.N7Ali_IresColumn), Me.dt760_029.N7Ali_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N7_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N7_IresColumn), Me.dt760_029.N7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N7_IresColumn), value, Me.dt760_029.N7_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N7_IresColumn), Me.dt760_029.N7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property N8ADiCui_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N8ADiCui_IresColumn), Me.dt760_029.N8ADiCui_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N8ADiCui_IresColumn), value, Me.dt760_029.N8ADiCui_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8ADiCui_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N8ADiCui_IresColumn), Me.dt760_029.N8ADiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N8A_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N8A_IresColumn), Me.dt760_029.N8A_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N8A_IresColumn), value, Me.dt760_029.N8A_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N8A_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N8A_IresColumn), Me.dt760_029.N8A_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N9_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N9_IresColumn), Me.dt760_029.N9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N9_IresColumn), value, Me.dt760_029.N9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N9_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N9_IresColumn), Me.dt760_029.N9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10Startup_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10Startup_IresColumn), Me.dt760_029.N10Startup_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N10Startup_IresColumn), value, Me.dt760_029.N10Startup_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10Startup_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10Startup_IresColumn), Me.dt760_029.N10Startup_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N10ErogLib_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10ErogLib_IresColumn), Me.dt760_029.N10ErogLib_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_029.N10ErogLib_IresColumn), value, Me.dt760_029.N10ErogLib_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N10ErogLib_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N10ErogLib_IresColumn), Me.dt760_029.N10ErogLib_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
