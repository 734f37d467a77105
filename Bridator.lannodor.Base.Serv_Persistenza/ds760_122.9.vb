' Typed accessors on a row class nested in a dataset map each column of table 760_122 onto a
' property, so callers read and write fields by name instead of by index. Every getter finds its
' column through the row's dt760_122 table, fetches the raw cell with Item and passes it with the
' column name to a helper chosen by type: GetFieldlong for Long, GetFieldShort for Short and
' GetFieldString for String. Every setter passes the cell, the new value and the column name to
' SetField. Most Long columns come in pairs: a read-write property that passes False as the flag,
' and a read-only overload that forwards the caller's flag. RipRM is the only column whose setter
' checks the value before storing it. Option Strict Off lets narrowing conversions into these
' properties compile, so they are checked at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_122

  Inherits DataSetBase


#Region " DataRow Class: _760_122Row "

  ''' <summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class _760_122Row
    Inherits DataRowBase
    '
    '
    Public ReadOnly Property TN17StartUpRes(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          ' Only this flag-taking read-only accessor is declared for TN17StartUpRes here, so
          ' callers must choose the flag explicitly; it reaches GetFieldlong unchanged.
          Return .GetFieldlong(.Item(.dt760_122.TN17StartUpResColumn), .dt760_122.TN17StartUpResColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN17DiCuiNoAttr() As Long
      Get
        With Me
          ' The parameterless getter hard-codes False for the flag, so TN17DiCuiNoAttr and
          ' TN17DiCuiNoAttr(False) return the same value; code that needs the other reading must
          ' call the overload.
          Return .GetFieldlong(.Item(.dt760_122.TN17DiCuiNoAttrColumn), .dt760_122.TN17DiCuiNoAttrColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        ' The setter writes the Long without any flag, because the flag exists only on the read
        ' side; one stored value can be read two ways but is written one way.
        Me.SetField(Me.Item(Me.dt760_122.TN17DiCuiNoAttrColumn), Value, Me.dt760_122.TN17DiCuiNoAttrColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN17DiCuiNoAttr(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          ' Overloading on the parameter lets the read-write property and this read-only view
          ' share a name; Visual Basic picks this one whenever an argument is supplied, as in
          ' TN17DiCuiNoAttr(True).
          Return .GetFieldlong(.Item(.dt760_122.TN17DiCuiNoAttrColumn), .dt760_122.TN17DiCuiNoAttrColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN17Ace() As Long
      Get
        With Me
          ' Item receives the DataColumn object itself rather than a name or index, and the same
          ' column's ColumnName is passed alongside so the helper can refer to the field by name.
          Return .GetFieldlong(.Item(.dt760_122.TN17AceColumn), .dt760_122.TN17AceColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TN17AceColumn), Value, Me.dt760_122.TN17AceColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN17Ace(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN17AceColumn), .dt760_122.TN17AceColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN17StartUp() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN17StartUpColumn), .dt760_122.TN17StartUpColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        ' The value arrives already typed as Long; with Option Strict Off, a caller assigning a
        ' wider type such as Double is converted implicitly, and a value outside the Long range
        ' fails with an overflow before SetField runs.
        Me.SetField(Me.Item(Me.dt760_122.TN17StartUpColumn), Value, Me.dt760_122.TN17StartUpColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN17StartUp(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN17StartUpColumn), .dt760_122.TN17StartUpColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN17PlusDet() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN17PlusDetColumn), .dt760_122.TN17PlusDetColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TN17PlusDetColumn), Value, Me.dt760_122.TN17PlusDetColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN17PlusDet(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN17PlusDetColumn), .dt760_122.TN17PlusDetColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TotImpCed_IV() As Long
      Get
        With Me
          ' Long totals such as this one are read through GetFieldlong with the flag, while the
          ' matching NumMod_IV count below is Short and goes through GetFieldShort, which takes no
          ' flag.
          Return .GetFieldlong(.Item(.dt760_122.TotImpCed_IVColumn), .dt760_122.TotImpCed_IVColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TotImpCed_IVColumn), Value, Me.dt760_122.TotImpCed_IVColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TotImpCed_IV(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotImpCed_IVColumn), .dt760_122.TotImpCed_IVColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property NumMod_IV() As Short
      Get
        With Me
          ' GetFieldShort receives only the cell and the column name, so each Short column has a
          ' single read-write property and no flag overload.
          Return .GetFieldShort(.Item(.dt760_122.NumMod_IVColumn), .dt760_122.NumMod_IVColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        ' Assigning a caller value outside -32768 to 32767 fails at the implicit conversion into
        ' Value, so SetField never sees it.
        Me.SetField(Me.Item(Me.dt760_122.NumMod_IVColumn), Value, Me.dt760_122.NumMod_IVColumn.ColumnName)
      End Set
    End Property
    '
    Public Property TotRedEst_V() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotRedEst_VColumn), .dt760_122.TotRedEst_VColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TotRedEst_VColumn), Value, Me.dt760_122.TotRedEst_VColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TotRedEst_V(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotRedEst_VColumn), .dt760_122.TotRedEst_VColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TotImpEst_V() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotImpEst_VColumn), .dt760_122.TotImpEst_VColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TotImpEst_VColumn), Value, Me.dt760_122.TotImpEst_VColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TotImpEst_V(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotImpEst_VColumn), .dt760_122.TotImpEst_VColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property NumSez_V() As Short
      Get
        With Me
          ' NumSez_V and NumMod_V follow the same Short pattern; unlike RipRM, these setters apply
          ' no range check of their own.
          Return .GetFieldShort(.Item(.dt760_122.NumSez_VColumn), .dt760_122.NumSez_VColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me.Item(Me.dt760_122.NumSez_VColumn), Value, Me.dt760_122.NumSez_VColumn.ColumnName)
      End Set
    End Property
    '
    Public Property NumMod_V() As Short
      Get
        With Me
          Return .GetFieldShort(.Item(.dt760_122.NumMod_VColumn), .dt760_122.NumMod_VColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me.Item(Me.dt760_122.NumMod_VColumn), Value, Me.dt760_122.NumMod_VColumn.ColumnName)
      End Set
    End Property
    '
    Public Property TotNaz_VI() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotNaz_VIColumn), .dt760_122.TotNaz_VIColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TotNaz_VIColumn), Value, Me.dt760_122.TotNaz_VIColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TotNaz_VI(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotNaz_VIColumn), .dt760_122.TotNaz_VIColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TotEst_VI() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotEst_VIColumn), .dt760_122.TotEst_VIColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TotEst_VIColumn), Value, Me.dt760_122.TotEst_VIColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TotEst_VI(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TotEst_VIColumn), .dt760_122.TotEst_VIColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property NumSez_VI() As Short
      Get
        With Me
          Return .GetFieldShort(.Item(.dt760_122.NumSez_VIColumn), .dt760_122.NumSez_VIColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me.Item(Me.dt760_122.NumSez_VIColumn), Value, Me.dt760_122.NumSez_VIColumn.ColumnName)
      End Set
    End Property
    '
    Public Property NumMod_VI() As Short
      Get
        With Me
          Return .GetFieldShort(.Item(.dt760_122.NumMod_VIColumn), .dt760_122.NumMod_VIColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me.Item(Me.dt760_122.NumMod_VIColumn), Value, Me.dt760_122.NumMod_VIColumn.ColumnName)
      End Set
    End Property
    '
    Public Property PerdNoLimit() As String
      Get
        With Me
          ' This is the only String column in the class; it goes through GetFieldString, which
          ' also takes no flag, and what a null cell reads as is left to that helper.
          Return .GetFieldString(.Item(.dt760_122.PerdNoLimitColumn), .dt760_122.PerdNoLimitColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As String)
        ' Any string reaches SetField, including Nothing, because this setter keeps no list of
        ' accepted values.
        Me.SetField(Me.Item(Me.dt760_122.PerdNoLimitColumn), Value, Me.dt760_122.PerdNoLimitColumn.ColumnName)
      End Set
    End Property
    '
    Public Property NumMod_VII() As Short
      Get
        With Me
          Return .GetFieldShort(.Item(.dt760_122.NumMod_VIIColumn), .dt760_122.NumMod_VIIColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me.Item(Me.dt760_122.NumMod_VIIColumn), Value, Me.dt760_122.NumMod_VIIColumn.ColumnName)
      End Set
    End Property
    '
    Public Property RipRM() As Short
      Get
        With Me
          Return .GetFieldShort(.Item(.dt760_122.RipRMColumn), .dt760_122.RipRMColumn.ColumnName)
        End With
      End Get
      Set(ByVal Value As Short)
        ' Contains is a substring test on "0|1", but a Short's text can match only when it is
        ' exactly 0 or 1: 1 gives "1" and is stored, while 10 gives "10" and -1 gives "-1",
        ' neither found, so both are refused. The separator can never occur in a number's text.
        If Not "0|1".Contains(Value.ToString) Then
          ' A rejected value shows a blocking message box naming the column and table. It is not
          ' stored and no exception is raised, so the row keeps bridator previous RipRM and the
          ' caller cannot tell the set failed.
          MsgBox( _
           String.Format( _
            "Il valore {0} non e' un valore " _
           & "ammesso nel combo associato alla colonna RipRM della tabella 760_122", Value.ToString), MsgBoxStyle.OkOnly, Nothing)
        Else
          ' Only 0 and 1 reach this line, so RipRM written through this property holds one of
          ' those two; values placed in the row through its Item indexer or by a data load bypass
          ' the check.
          Me.SetField(Me.Item(Me.dt760_122.RipRMColumn), Value, Me.dt760_122.RipRMColumn.ColumnName)
        End If
      End Set
    End Property
    '
    Public Property TN34UtDistr() As Long
      Get
        With Me
          ' The TN34 columns repeat the TN17 layout: a read-write property read with the flag
          ' False, followed by a read-only overload that takes the flag.
          Return .GetFieldlong(.Item(.dt760_122.TN34UtDistrColumn), .dt760_122.TN34UtDistrColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TN34UtDistrColumn), Value, Me.dt760_122.TN34UtDistrColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN34UtDistr(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN34UtDistrColumn), .dt760_122.TN34UtDistrColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN34SaldoFin() As Long
      Get
        With Me
          ' The getter and the setter index the same column object, so a value set here and read
          ' back passes through SetField and then GetFieldlong with False; anything those helpers
          ' change applies to the round trip.
          Return .GetFieldlong(.Item(.dt760_122.TN34SaldoFinColumn), .dt760_122.TN34SaldoFinColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TN34SaldoFinColumn), Value, Me.dt760_122.TN34SaldoFinColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN34SaldoFin(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN34SaldoFinColumn), .dt760_122.TN34SaldoFinColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN34Red() As Long
      Get
        With Me
          ' Every call to this getter evaluates dt760_122.TN34RedColumn again rather than keeping
          ' a copy on the row.
          Return .GetFieldlong(.Item(.dt760_122.TN34RedColumn), .dt760_122.TN34RedColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TN34RedColumn), Value, Me.dt760_122.TN34RedColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN34Red(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN34RedColumn), .dt760_122.TN34RedColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
    Public Property TN34ImpAnno() As Long
      Get
        With Me
          Return .GetFieldlong(.Item(.dt760_122.TN34ImpAnnoColumn), .dt760_122.TN34ImpAnnoColumn.ColumnName, False)
        End With
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me.Item(Me.dt760_122.TN34ImpAnnoColumn), Value, Me.dt760_122.TN34ImpAnnoColumn.ColumnName)
      End Set
    End Property
    '
    Public ReadOnly Property TN34ImpAnno(ByVal bolNegative As Boolean) As Long
      Get
        With Me
          ' Like every flag overload in this class, this form has no setter; writes must go
          ' through the parameterless TN34ImpAnno.
          Return .GetFieldlong(.Item(.dt760_122.TN34ImpAnnoColumn), .dt760_122.TN34ImpAnnoColumn.ColumnName, bolNegative)
        End With
      End Get
    End Property
    '
  End Class
#End Region

End Class
