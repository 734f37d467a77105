Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_034Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


    Public Property I_Q4E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q4E_CompColumn), _
          dt760_034.I_Q4E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_Q4E_CompColumn), Value, _
          dt760_034.I_Q4E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_Q4E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q4E_CompColumn), _
          dt760_034.I_Q4E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_Q12E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q12E_CompColumn), _
          dt760_034.I_Q12E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_Q12E_CompColumn), Value, _
          dt760_034.I_Q12E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_Q12E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q12E_CompColumn), _
          dt760_034.I_Q12E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_Q18E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q18E_CompColumn), _
          dt760_034.I_Q18E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_Q18E_CompColumn), Value, _
          dt760_034.I_Q18E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_Q18E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q18E_CompColumn), _
          dt760_034.I_Q18E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_I_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_I_CompColumn), _
          dt760_034.I_I_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_I_CompColumn), Value, _
          dt760_034.I_I_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_I_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_I_CompColumn), _
          dt760_034.I_I_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property DirCamVersSede() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.DirCamVersSedeColumn), _
          dt760_034.DirCamVersSedeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(dt760_034.DirCamVersSedeColumn), Value, _
          dt760_034.DirCamVersSedeColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.DirCamVersSedeColumn), _
          dt760_034.DirCamVersSedeColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_DirCamVersSede() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.I_DirCamVersSedeColumn), _
          dt760_034.I_DirCamVersSedeColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(dt760_034.I_DirCamVersSedeColumn), Value, _
          dt760_034.I_DirCamVersSedeColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_DirCamVersSede(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.I_DirCamVersSedeColumn), _
          dt760_034.I_DirCamVersSedeColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property TotIRataT() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.TotIRataTColumn), _
          dt760_034.TotIRataTColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(dt760_034.TotIRataTColumn), Value, _
          dt760_034.TotIRataTColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property TotIRataT(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.TotIRataTColumn), _
          dt760_034.TotIRataTColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_TotIRataT() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.I_TotIRataTColumn), _
          dt760_034.I_TotIRataTColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(dt760_034.I_TotIRataTColumn), Value, _
          dt760_034.I_TotIRataTColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_TotIRataT(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.I_TotIRataTColumn), _
          dt760_034.I_TotIRataTColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Q20E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.Q20E_CompColumn), _
          dt760_034.Q20E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.Q20E_CompColumn), Value, _
          dt760_034.Q20E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property Q20E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.Q20E_CompColumn), _
          dt760_034.Q20E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Q23E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.Q23E_CompColumn), _
          dt760_034.Q23E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.Q23E_CompColumn), Value, _
          dt760_034.Q23E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property Q23E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.Q23E_CompColumn), _
          dt760_034.Q23E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property Q23CE_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.Q23CE_CompColumn), _
          dt760_034.Q23CE_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.Q23CE_CompColumn), Value, _
          dt760_034.Q23CE_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property Q23CE_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.Q23CE_CompColumn), _
          dt760_034.Q23CE_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_Q20E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q20E_CompColumn), _
          dt760_034.I_Q20E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_Q20E_CompColumn), Value, _
          dt760_034.I_Q20E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_Q20E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q20E_CompColumn), _
          dt760_034.I_Q20E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_Q23E_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q23E_CompColumn), _
          dt760_034.I_Q23E_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_Q23E_CompColumn), Value, _
          dt760_034.I_Q23E_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_Q23E_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q23E_CompColumn), _
          dt760_034.I_Q23E_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_Q23CE_Comp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q23CE_CompColumn), _
          dt760_034.I_Q23CE_CompColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_Q23CE_CompColumn), Value, _
          dt760_034.I_Q23CE_CompColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_Q23CE_Comp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_Q23CE_CompColumn), _
          dt760_034.I_Q23CE_CompColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property DetraInvStartUp() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.DetraInvStartUpColumn), _
          dt760_034.DetraInvStartUpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(dt760_034.DetraInvStartUpColumn), Value, _
          dt760_034.DetraInvStartUpColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property DetraInvStartUp(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.DetraInvStartUpColumn), _
          dt760_034.DetraInvStartUpColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property IntUtiInvStartUp() As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.IntUtiInvStartUpColumn), _
          dt760_034.IntUtiInvStartUpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(dt760_034.IntUtiInvStartUpColumn), Value, _
          dt760_034.IntUtiInvStartUpColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property IntUtiInvStartUp(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(dt760_034.IntUtiInvStartUpColumn), _
          dt760_034.IntUtiInvStartUpColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_DetraInvStartUp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_DetraInvStartUpColumn), _
          dt760_034.I_DetraInvStartUpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_DetraInvStartUpColumn), Value, _
          dt760_034.I_DetraInvStartUpColumn.ColumnName)
      End Set
    End Property


    Public ReadOnly Property I_DetraInvStartUp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_DetraInvStartUpColumn), _
          dt760_034.I_DetraInvStartUpColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Property I_IntUtiInvStartUp() As Long
      Get
        Return Me.GetFieldlong(Me(dt760_034.I_IntUtiInvStartUpColumn), _
          dt760_034.I_IntUtiInvStartUpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(dt760_034.I_IntUtiInvStartUpColumn), Value, _
          dt760_034.I_IntUtiInvStartUpColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
