' Gives the _760_029 row of ds760_Obbligatori typed read and write properties, one per column of
' its table dt760_029. Every getter hands the current cell, the column name and, where declared,
' the bolNegative flag to a base row helper picked by type (GetFieldlong, GetFieldDec or
' GetFieldShort), and every setter passes the cell, the new value and the column name to SetField.
' No property depends on another or on call order, and each touches only its own column. N7Tass
' alone filters what it writes, accepting 0 or 1 and showing a message box otherwise.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase.Dichiarazione
Imports Bridator.Framework.Base.Serv_DefBase.Utility
Imports Bridator.Framework.Base.Serv_DefBase.Communication.Message


Partial Public Class ds760_Obbligatori
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_029Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' bolNegative is a property parameter, so it is written as row.N6Liberalita(True). Only the
    ''' getter forwards it. The setter receives it too but ignores it, so row.N6Liberalita(True) = 5
    ''' stores exactly what row.N6Liberalita = 5 stores.
    ''' </summary>
    Public Property N6Liberalita(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N6LiberalitaColumn), Me.dt760_029.N6LiberalitaColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        ' SetField takes the current cell first, then the new value, then the column name. Every
        ' setter in this class keeps that argument order.
        SetField(Me(Me.dt760_029.N6LiberalitaColumn), value, Me.dt760_029.N6LiberalitaColumn.ColumnName)
      End Set
    End Property
    Public Property N6ReddCompl(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N6ReddComplColumn), Me.dt760_029.N6ReddComplColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N6ReddComplColumn), value, Me.dt760_029.N6ReddComplColumn.ColumnName)
      End Set
    End Property
    Public Property N6CredImp(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N6CredImpColumn), Me.dt760_029.N6CredImpColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N6CredImpColumn), value, Me.dt760_029.N6CredImpColumn.ColumnName)
      End Set
    End Property
    Public Property N6OneriDed(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N6OneriDedColumn), Me.dt760_029.N6OneriDedColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N6OneriDedColumn), value, Me.dt760_029.N6OneriDedColumn.ColumnName)
      End Set
    End Property
    Public Property N6TerzoSettore(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N6TerzoSettoreColumn), Me.dt760_029.N6TerzoSettoreColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N6TerzoSettoreColumn), value, Me.dt760_029.N6TerzoSettoreColumn.ColumnName)
      End Set
    End Property
    Public Property N7DiCui(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N7DiCuiColumn), Me.dt760_029.N7DiCuiColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N7DiCuiColumn), value, Me.dt760_029.N7DiCuiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' N7Ali is the only Decimal column here, so its getter uses GetFieldDec. It still accepts
    ''' bolNegative like the Long properties.
    ''' </summary>
    Public Property N7Ali(Optional ByVal bolNegative As Boolean = False) As Decimal
      Get
        Return GetFieldDec(Me(Me.dt760_029.N7AliColumn), Me.dt760_029.N7AliColumn.ColumnName, bolNegative)
      End Get
      Set(value As Decimal)
        SetField(Me(Me.dt760_029.N7AliColumn), value, Me.dt760_029.N7AliColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Unlike the other properties, N7Tass has no bolNegative parameter. Its getter passes only the
    ''' cell and the column name to GetFieldShort.
    ''' </summary>
    Public Property N7Tass() As Short
      Get
        Return GetFieldShort(Me(Me.dt760_029.N7TassColumn), Me.dt760_029.N7TassColumn.ColumnName)
      End Get
      Set(value As Short)
        ' The check is a substring test on the text of the Short. For 0 or 1 the text is "0" or
        ' "1", both found in "0|1", so the value is written. For 2, 10 or -1 the texts "2", "10"
        ' and "-1" are not in "0|1", so each is rejected. The separator can never match on its
        ' own, because a Short's text holds only digits and a minus sign.
        If Not "0|1".Contains(value.ToString) Then
          ' On a rejected value the message box is shown and nothing is written, so the column
          ' keeps bridator previous value. No exception is raised, so a caller can only detect the
          ' rejection by reading the property back.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N7Tass della tabella 760_029", value.ToString))
        Else
          ' Reached only for 0 or 1, so a write through this property can store no other value.
          SetField(Me(Me.dt760_029.N7TassColumn), value, Me.dt760_029.N7TassColumn.ColumnName)
        End If
      End Set
    End Property
    Public Property N7(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N7Column), Me.dt760_029.N7Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N7Column), value, Me.dt760_029.N7Column.ColumnName)
      End Set
    End Property
    Public Property N8ADiCui(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N8ADiCuiColumn), Me.dt760_029.N8ADiCuiColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N8ADiCuiColumn), value, Me.dt760_029.N8ADiCuiColumn.ColumnName)
      End Set
    End Property
    Public Property N8A(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N8AColumn), Me.dt760_029.N8AColumn.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N8AColumn), value, Me.dt760_029.N8AColumn.ColumnName)
      End Set
    End Property
    Public Property N9(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N9Column), Me.dt760_029.N9Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N9Column), value, Me.dt760_029.N9Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Like the rest of the N8 to N10 Long properties, this block differs from its neighbours only
    ''' in the column object it reads and writes. Adding a column therefore means copying a block
    ''' and changing every column reference in both the getter and the setter.
    ''' </summary>
    Public Property N9DaRS174c2(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N9DaRS174c2Column), Me.dt760_029.N9DaRS174c2Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N9DaRS174c2Column), value, Me.dt760_029.N9DaRS174c2Column.ColumnName)
      End Set
    End Property
    Public Property N9DaRS174c5(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N9DaRS174c5Column), Me.dt760_029.N9DaRS174c5Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N9DaRS174c5Column), value, Me.dt760_029.N9DaRS174c5Column.ColumnName)
      End Set
    End Property
    Public Property N10DaRS520(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N10DaRS520Column), Me.dt760_029.N10DaRS520Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N10DaRS520Column), value, Me.dt760_029.N10DaRS520Column.ColumnName)
      End Set
    End Property
    Public Property N10DaRS523(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N10DaRS523Column), Me.dt760_029.N10DaRS523Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N10DaRS523Column), value, Me.dt760_029.N10DaRS523Column.ColumnName)
      End Set
    End Property
    Public Property N10DaRS152c1(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N10DaRS152c1Column), Me.dt760_029.N10DaRS152c1Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N10DaRS152c1Column), value, Me.dt760_029.N10DaRS152c1Column.ColumnName)
      End Set
    End Property
    Public Property N10DaRS171(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N10DaRS171Column), Me.dt760_029.N10DaRS171Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N10DaRS171Column), value, Me.dt760_029.N10DaRS171Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' No Long property in this class validates its value. Any Long, including a negative one, goes
    ''' to SetField as given, and only N7Tass filters its input.
    ''' </summary>
    Public Property N10DaRS184(Optional ByVal bolNegative As Boolean = False) As Long
      Get
        Return GetFieldlong(Me(Me.dt760_029.N10DaRS184Column), Me.dt760_029.N10DaRS184Column.ColumnName, bolNegative)
      End Get
      Set(value As Long)
        SetField(Me(Me.dt760_029.N10DaRS184Column), value, Me.dt760_029.N10DaRS184Column.ColumnName)
      End Set
    End Property
  End Class


End Class
