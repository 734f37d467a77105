' Gives the 760_032 row of ds760_Obbligatori typed access to its columns: Long amounts in the T7,
' T8 and SezII groups, and Int16 option codes. Every property reads and writes by the column name
' taken from dt760_032. Amounts go through GetFieldlong and SetField, and codes go through
' GetFieldShort and SetField. Each amount has two forms: a read-write property that always passes
' False as the flag to GetFieldlong, and a read-only overload that forwards the caller's
' bolNegative. Code setters store a value only after its text is found in a pipe-separated list of
' allowed digits. Otherwise they show a modal message and leave the row unchanged.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_Obbligatori
  Inherits DataSetBase

  Partial Public Class _760_032Row
    Inherits DataRowBase

    ''' <summary>
    ''' Read-write view of T7_Deb. The getter passes False as the flag to GetFieldlong, so it
    ''' returns the same result as T7_Deb(False). The setter hands the value to SetField as it is.
    ''' </summary>
    Public Property T7_Deb() As Long

      Get

        Return GetFieldlong(dt760_032.T7_DebColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T7_DebColumn.ColumnName)

      End Set
    End Property
    ''' <summary>
    ''' Overload with a flag, bound to the same column. It passes bolNegative straight to
    ''' GetFieldlong, which decides how the flag shapes the result. It has no setter, so writes go
    ''' through the parameterless property.
    ''' </summary>
    Public ReadOnly Property T7_Deb(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T7_DebColumn.ColumnName, bolNegative)

      End Get
    End Property
    ''' <summary>
    ''' T7_Rimb, T7_Comp, T7_Ecc and T7_CredTra repeat the T7_Deb pattern, each bound to its own
    ''' column of dt760_032.
    ''' </summary>
    Public Property T7_Rimb() As Long

      Get

        Return GetFieldlong(dt760_032.T7_RimbColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T7_RimbColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T7_Rimb(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T7_RimbColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T7_Comp() As Long

      Get

        Return GetFieldlong(dt760_032.T7_CompColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T7_CompColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T7_Comp(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T7_CompColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T7_Ecc() As Long

      Get

        Return GetFieldlong(dt760_032.T7_EccColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T7_EccColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T7_Ecc(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T7_EccColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T7_CredTra() As Long

      Get

        Return GetFieldlong(dt760_032.T7_CredTraColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T7_CredTraColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T7_CredTra(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T7_CredTraColumn.ColumnName, bolNegative)

      End Get
    End Property
    ''' <summary>
    ''' The T8 amounts mirror T7 column for column (Deb, Rimb, Comp, Ecc, CredTra). A new amount
    ''' added to one group needs bridator pair in the other.
    ''' </summary>
    Public Property T8_Deb() As Long

      Get

        Return GetFieldlong(dt760_032.T8_DebColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T8_DebColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T8_Deb(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T8_DebColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T8_Rimb() As Long

      Get

        Return GetFieldlong(dt760_032.T8_RimbColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T8_RimbColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T8_Rimb(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T8_RimbColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T8_Comp() As Long

      Get

        Return GetFieldlong(dt760_032.T8_CompColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T8_CompColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T8_Comp(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T8_CompColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T8_Ecc() As Long

      Get

        Return GetFieldlong(dt760_032.T8_EccColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T8_EccColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T8_Ecc(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T8_EccColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property T8_CredTra() As Long

      Get

        Return GetFieldlong(dt760_032.T8_CredTraColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.T8_CredTraColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property T8_CredTra(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.T8_CredTraColumn.ColumnName, bolNegative)

      End Get
    End Property
    ''' <summary>
    ''' SezII_EccCre and SezII_Rimb use the same pairing as the T7 and T8 amounts: a read-write
    ''' property that fixes the flag at False, plus a read-only overload that forwards it.
    ''' </summary>
    Public Property SezII_EccCre() As Long

      Get

        Return GetFieldlong(dt760_032.SezII_EccCreColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.SezII_EccCreColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property SezII_EccCre(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.SezII_EccCreColumn.ColumnName, bolNegative)

      End Get
    End Property
    Public Property SezII_Rimb() As Long

      Get

        Return GetFieldlong(dt760_032.SezII_RimbColumn.ColumnName, False)

      End Get
      Set(ByVal value As Long)

        SetField(value, dt760_032.SezII_RimbColumn.ColumnName)

      End Set
    End Property
    Public ReadOnly Property SezII_Rimb(ByVal bolNegative As Boolean) As Long

      Get

        Return GetFieldlong(dt760_032.SezII_RimbColumn.ColumnName, bolNegative)

      End Get
    End Property
    ''' <summary>
    ''' Credit-usage option code, stored only when it is in the allowed list of bridator combo. The
    ''' getter applies no check, so values already in the row are returned as they are.
    ''' </summary>
    Public Property UtiCreIrpeg() As Int16

      Get

        ' GetFieldShort takes no flag, so the option codes have no flagged overload like the
        ' amounts do.
        Return GetFieldShort(dt760_032.UtiCreIrpegColumn.ColumnName)

      End Get
      Set(ByVal value As Int16)

        ' The check is a substring search on the value's text. For example, 3 becomes "3", which
        ' is found, so it is stored. 7 becomes "7" and -1 becomes "-1", and neither is found, so
        ' both are rejected. No digits in the list sit next to each other, so no value of two or
        ' more characters can match. Only the listed single digits 0 to 6 pass.
        If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then

          ' A rejected value only shows a modal message. The column keeps bridator previous value and
          ' the caller gets no exception or return flag, so code that sets this in a loop will
          ' stop on each bad value.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreIrpeg della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.UtiCreIrpegColumn.ColumnName)

        End If

      End Set
    End Property
    Public Property UtiCreMaggIres() As Int16

      Get

        Return GetFieldShort(dt760_032.UtiCreMaggIresColumn.ColumnName)

      End Get
      Set(ByVal value As Int16)

        ' Same 0 to 6 rule and same message-only rejection as UtiCreIrpeg; only the column named
        ' in the message differs.
        If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreMaggIres della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.UtiCreMaggIresColumn.ColumnName)

        End If

      End Set
    End Property
    Public Property UtiCreAltri1() As Int16

      Get

        Return GetFieldShort(dt760_032.UtiCreAltri1Column.ColumnName)

      End Get
      Set(ByVal value As Int16)

        ' UtiCreAltri1 allows a narrower list, 0 to 4. So 5 and 6, which most other codes accept,
        ' are rejected here with the message.
        If Not "0|1|2|3|4".Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreAltri1 della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.UtiCreAltri1Column.ColumnName)

        End If

      End Set
    End Property
    Public Property UtiCreAltri3() As Int16

      Get

        Return GetFieldShort(dt760_032.UtiCreAltri3Column.ColumnName)

      End Get
      Set(ByVal value As Int16)

        ' UtiCreAltri3 accepts only 0 to 3. For example, 4 fails the search, and the stored value
        ' stays as it was.
        If Not "0|1|2|3".Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna UtiCreAltri3 della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.UtiCreAltri3Column.ColumnName)

        End If

      End Set
    End Property
    ''' <summary>
    ''' CrTasSepUtiDimFlag, CrBancheUtiDimFlag and CrAdIdroUtiDimFlag each carry their own copy of
    ''' the 0 to 6 literal. Changing the allowed set for all three means editing each string
    ''' separately.
    ''' </summary>
    Public Property CrTasSepUtiDimFlag() As Int16

      Get

        Return GetFieldShort(dt760_032.CrTasSepUtiDimFlagColumn.ColumnName)

      End Get
      Set(ByVal value As Int16)

        If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrTasSepUtiDimFlag della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.CrTasSepUtiDimFlagColumn.ColumnName)

        End If

      End Set
    End Property
    Public Property CrBancheUtiDimFlag() As Int16

      Get

        Return GetFieldShort(dt760_032.CrBancheUtiDimFlagColumn.ColumnName)

      End Get
      Set(ByVal value As Int16)

        If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrBancheUtiDimFlag della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.CrBancheUtiDimFlagColumn.ColumnName)

        End If

      End Set
    End Property
    ''' <summary>
    ''' The list check guards only this setter. Writes made directly through SetField or to the
    ''' underlying column bypass it, and the getter returns whatever GetFieldShort yields.
    ''' </summary>
    Public Property CrAdIdroUtiDimFlag() As Int16

      Get

        Return GetFieldShort(dt760_032.CrAdIdroUtiDimFlagColumn.ColumnName)

      End Get
      Set(ByVal value As Int16)

        If Not "0|1|2|3|4|5|6".Contains(value.ToString) Then

          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CrAdIdroUtiDimFlag della tabella 760_032", value.ToString))

        Else

          SetField(value, dt760_032.CrAdIdroUtiDimFlagColumn.ColumnName)

        End If

      End Set
    End Property
  End Class

End Class
