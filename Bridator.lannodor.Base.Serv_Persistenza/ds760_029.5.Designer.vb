Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property N3ImpEst_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N3ImpEst_IresColumn), dt760_029.N3ImpEst_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N3ImpEst_IresColumn), value, dt760_029.N3ImpEst_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3ImpEst_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N3ImpEst_IresColumn), dt760_029.N3ImpEst_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N3_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N3_IresColumn), dt760_029.N3_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N3_IresColumn), value, dt760_029.N3_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N3_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N3_IresColumn), dt760_029.N3_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4DaRF60_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4DaRF60_IresColumn), dt760_029.N4DaRF60_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N4DaRF60_IresColumn), value, dt760_029.N4DaRF60_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4DaRF60_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4DaRF60_IresColumn), dt760_029.N4DaRF60_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4DaRF72_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4DaRF72_IresColumn), dt760_029.N4DaRF72_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N4DaRF72_IresColumn), value, dt760_029.N4DaRF72_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4DaRF72_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4DaRF72_IresColumn), dt760_029.N4DaRF72_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4Con_Ires() As Short
            Get
                Return GetFieldShort(Me(Me.dt760_029.N4Con_IresColumn), dt760_029.N4Con_IresColumn.ColumnName)
            End Get
            Set
                If (("0|1").Contains(value.ToString) = False) Then
                    MsgBox("Il valore " & value.ToString & " non e' un valore ammesso nel combo associato " & _
                            "alla colonna N4Con_Ires della tabella 760_029")
                Else
                    SetField(Me(Me.dt760_029.N4Con_IresColumn), value, dt760_029.N4Con_IresColumn.ColumnName)
                End If
            End Set
        End Property
        
        Public Property N4DiCui_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4DiCui_IresColumn), dt760_029.N4DiCui_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N4DiCui_IresColumn), value, dt760_029.N4DiCui_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4DiCui_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4DiCui_IresColumn), dt760_029.N4DiCui_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4PerdPiena_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4PerdPiena_IresColumn), dt760_029.N4PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N4PerdPiena_IresColumn), value, dt760_029.N4PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4PerdPiena_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4PerdPiena_IresColumn), dt760_029.N4PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4Ricevuta_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4Ricevuta_IresColumn), dt760_029.N4Ricevuta_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N4Ricevuta_IresColumn), value, dt760_029.N4Ricevuta_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4Ricevuta_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4Ricevuta_IresColumn), dt760_029.N4Ricevuta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N4_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4_IresColumn), dt760_029.N4_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N4_IresColumn), value, dt760_029.N4_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N4_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N4_IresColumn), dt760_029.N4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_daRH_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_daRH_IresColumn), dt760_029.N5_daRH_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5_daRH_IresColumn), value, dt760_029.N5_daRH_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_daRH_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_daRH_IresColumn), dt760_029.N5_daRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_daRA_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_daRA_IresColumn), dt760_029.N5_daRA_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5_daRA_IresColumn), value, dt760_029.N5_daRA_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_daRA_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_daRA_IresColumn), dt760_029.N5_daRA_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_daRB_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_daRB_IresColumn), dt760_029.N5_daRB_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5_daRB_IresColumn), value, dt760_029.N5_daRB_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_daRB_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_daRB_IresColumn), dt760_029.N5_daRB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5PerdNoComp_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5PerdNoComp_IresColumn), dt760_029.N5PerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5PerdNoComp_IresColumn), value, dt760_029.N5PerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5PerdNoComp_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5PerdNoComp_IresColumn), dt760_029.N5PerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5PerdEsenti_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5PerdEsenti_IresColumn), dt760_029.N5PerdEsenti_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5PerdEsenti_IresColumn), value, dt760_029.N5PerdEsenti_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5PerdEsenti_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5PerdEsenti_IresColumn), dt760_029.N5PerdEsenti_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_IresColumn), dt760_029.N5_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5_IresColumn), value, dt760_029.N5_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_IresColumn), dt760_029.N5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5ReddNetto_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5ReddNetto_IresColumn), dt760_029.N5ReddNetto_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5ReddNetto_IresColumn), value, dt760_029.N5ReddNetto_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5ReddNetto_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5ReddNetto_IresColumn), dt760_029.N5ReddNetto_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5_RH_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_RH_IresColumn), dt760_029.N5_RH_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5_RH_IresColumn), value, dt760_029.N5_RH_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5_RH_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5_RH_IresColumn), dt760_029.N5_RH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5AltriRedd_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5AltriRedd_IresColumn), dt760_029.N5AltriRedd_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5AltriRedd_IresColumn), value, dt760_029.N5AltriRedd_IresColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N5AltriRedd_Ires(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5AltriRedd_IresColumn), dt760_029.N5AltriRedd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N5RimbOneri_Ires() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N5RimbOneri_IresColumn), dt760_029.N5RimbOneri_IresColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt760_029.N5RimbOneri_IresColumn), value, dt760_029.N5RimbOneri_IresColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
