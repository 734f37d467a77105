Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122
  Inherits DataSetBase

#Region " Costruttore"


#End Region

#Region "Istanze delle via partout"

#Region "Accessors"


#End Region


#Region " via partout"




#End Region

#End Region


#Region "Istanze delimitate dalla Foreign Key "


#End Region '"Istanze delimitate dalla Foreign Key "

#Region "Xsd"

#End Region '"Xsd"

#Region "Classe RowBase della Tabella "


  Partial Public Class _760_122Row
    Inherits DataRowBase

#Region "Colonne"

    Public Overloads ReadOnly Property TN2DaRF60_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2DaRF60_IresColumn), dt760_122.TN2DaRF60_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN2DaRF72_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2DaRF72_IresColumn), dt760_122.TN2DaRF72_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN2DaRF72_IresColumn), Value, dt760_122.TN2DaRF72_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN2DaRF72_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2DaRF72_IresColumn), dt760_122.TN2DaRF72_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN2NoAssog_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2NoAssog_IresColumn), dt760_122.TN2NoAssog_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN2NoAssog_IresColumn), Value, dt760_122.TN2NoAssog_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN2NoAssog_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2NoAssog_IresColumn), dt760_122.TN2NoAssog_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN2ProvEs_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2ProvEs_IresColumn), dt760_122.TN2ProvEs_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN2ProvEs_IresColumn), Value, dt760_122.TN2ProvEs_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN2ProvEs_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2ProvEs_IresColumn), dt760_122.TN2ProvEs_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN2PerdEs_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2PerdEs_IresColumn), dt760_122.TN2PerdEs_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN2PerdEs_IresColumn), Value, dt760_122.TN2PerdEs_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN2PerdEs_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2PerdEs_IresColumn), dt760_122.TN2PerdEs_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN2PatrNet_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2PatrNet_IresColumn), dt760_122.TN2PatrNet_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN2PatrNet_IresColumn), Value, dt760_122.TN2PatrNet_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN2PatrNet_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2PatrNet_IresColumn), dt760_122.TN2PatrNet_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN2PerdEcc_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2PerdEcc_IresColumn), dt760_122.TN2PerdEcc_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN2PerdEcc_IresColumn), Value, dt760_122.TN2PerdEcc_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN2PerdEcc_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN2PerdEcc_IresColumn), dt760_122.TN2PerdEcc_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN3_DaRS_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_DaRS_IresColumn), dt760_122.TN3_DaRS_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN3_DaRS_IresColumn), Value, dt760_122.TN3_DaRS_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN3_DaRS_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_DaRS_IresColumn), dt760_122.TN3_DaRS_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN3_DaRSPiena_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_DaRSPiena_IresColumn), dt760_122.TN3_DaRSPiena_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN3_DaRSPiena_IresColumn), Value, dt760_122.TN3_DaRSPiena_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN3_DaRSPiena_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_DaRSPiena_IresColumn), dt760_122.TN3_DaRSPiena_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN3Con_Ires() As Short
      Get
        Return GetFieldShort(Me(dt760_122.TN3Con_IresColumn), dt760_122.TN3Con_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Short)
        If Not "0|1".Contains(Value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TN3Con_Ires della tabella 760_122", Value.ToString), MsgBoxStyle.OkOnly)
        Else
          SetField(Me(dt760_122.TN3Con_IresColumn), Value, dt760_122.TN3Con_IresColumn.ColumnName)

        End If

      End Set
    End Property


    Public Property TN3_PerdLim_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_PerdLim_IresColumn), dt760_122.TN3_PerdLim_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN3_PerdLim_IresColumn), Value, dt760_122.TN3_PerdLim_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN3_PerdLim_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_PerdLim_IresColumn), dt760_122.TN3_PerdLim_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN3_PerdPiena_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_PerdPiena_IresColumn), dt760_122.TN3_PerdPiena_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN3_PerdPiena_IresColumn), Value, dt760_122.TN3_PerdPiena_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN3_PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_PerdPiena_IresColumn), dt760_122.TN3_PerdPiena_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN3_Ricevuta_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_Ricevuta_IresColumn), dt760_122.TN3_Ricevuta_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN3_Ricevuta_IresColumn), Value, dt760_122.TN3_Ricevuta_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN3_Ricevuta_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_Ricevuta_IresColumn), dt760_122.TN3_Ricevuta_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN3_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_IresColumn), dt760_122.TN3_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN3_IresColumn), Value, dt760_122.TN3_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN3_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN3_IresColumn), dt760_122.TN3_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN4RedMin_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4RedMin_IresColumn), dt760_122.TN4RedMin_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN4RedMin_IresColumn), Value, dt760_122.TN4RedMin_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN4RedMin_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4RedMin_IresColumn), dt760_122.TN4RedMin_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN4Redd_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4Redd_IresColumn), dt760_122.TN4Redd_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN4Redd_IresColumn), Value, dt760_122.TN4Redd_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN4Redd_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4Redd_IresColumn), dt760_122.TN4Redd_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN4ACE_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4ACE_IresColumn), dt760_122.TN4ACE_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN4ACE_IresColumn), Value, dt760_122.TN4ACE_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN4ACE_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4ACE_IresColumn), dt760_122.TN4ACE_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN4TerzoSettore_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4TerzoSettore_IresColumn), dt760_122.TN4TerzoSettore_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN4TerzoSettore_IresColumn), Value, dt760_122.TN4TerzoSettore_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN4TerzoSettore_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4TerzoSettore_IresColumn), dt760_122.TN4TerzoSettore_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property TN4_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4_IresColumn), dt760_122.TN4_IresColumn.ColumnName)

      End Get
      Set(ByVal Value As Long)

        SetField(Me(dt760_122.TN4_IresColumn), Value, dt760_122.TN4_IresColumn.ColumnName)

      End Set
    End Property

    Public ReadOnly Property TN4_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_122.TN4_IresColumn), dt760_122.TN4_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
#End Region

  End Class
#End Region


End Class
