' Typed accessors for one row of the 760_085 table, each reading or writing a single column by
' passing the column object and its name to helpers inherited from DataRowBase. Decimal and Long
' fields come in pairs: a read/write property that always passes False as the third argument to
' GetFieldDec or GetFieldlong, and a read-only overload that lets the caller choose that Boolean.
' String fields pass straight through with no checks. Int16 code fields accept only a fixed set of
' digits; any other value raises a message box and leaves the column as it was. Option Strict Off
' lets each setter hand its typed Value to SetField without explicit conversions.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_085
  Inherits DataSetBase

  Partial Public Class _760_085Row
    Inherits DataRowBase

    ''' <summary>
    ''' Both V73 overloads read the same column, so a value set here is seen by the flag overload
    ''' too; the only difference between them is the Boolean forwarded to GetFieldDec.
    ''' </summary>
    Overloads Property V73() As Decimal
      Get
        Return GetFieldDec(Me(dt760_085.V73Column), dt760_085.V73Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_085.V73Column), Value, dt760_085.V73Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only because the Boolean only affects how GetFieldDec returns the value; all writes go
    ''' through the parameterless V73.
    ''' </summary>
    Overloads ReadOnly Property V73(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_085.V73Column), dt760_085.V73Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' String accessors take no flag and do no validation: any string, including an empty one, is
    ''' forwarded unchanged to SetField.
    ''' </summary>
    Property V74_CodFis() As String
      Get
        Return GetFieldString(Me(dt760_085.V74_CodFisColumn), dt760_085.V74_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V74_CodFisColumn), Value, dt760_085.V74_CodFisColumn.ColumnName)
      End Set
    End Property

    Property V74_Denom() As String
      Get
        Return GetFieldString(Me(dt760_085.V74_DenomColumn), dt760_085.V74_DenomColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V74_DenomColumn), Value, dt760_085.V74_DenomColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Unlike the Int16 coded fields, this string code has no list check in bridator setter.
    ''' </summary>
    Property V76_Codif() As String
      Get
        Return GetFieldString(Me(dt760_085.V76_CodifColumn), dt760_085.V76_CodifColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V76_CodifColumn), Value, dt760_085.V76_CodifColumn.ColumnName)
      End Set
    End Property

    Property V76_Descr() As String
      Get
        Return GetFieldString(Me(dt760_085.V76_DescrColumn), dt760_085.V76_DescrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V76_DescrColumn), Value, dt760_085.V76_DescrColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' V76_Mod, V76_Anno and V76_Data are all stored and returned as plain strings, so any year or
    ''' date parsing happens outside this row class.
    ''' </summary>
    Property V76_Mod() As String
      Get
        Return GetFieldString(Me(dt760_085.V76_ModColumn), dt760_085.V76_ModColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V76_ModColumn), Value, dt760_085.V76_ModColumn.ColumnName)
      End Set
    End Property


    Property V76_Anno() As String
      Get
        Return GetFieldString(Me(dt760_085.V76_AnnoColumn), dt760_085.V76_AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V76_AnnoColumn), Value, dt760_085.V76_AnnoColumn.ColumnName)
      End Set
    End Property

    Property V76_Data() As String
      Get
        Return GetFieldString(Me(dt760_085.V76_DataColumn), dt760_085.V76_DataColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_085.V76_DataColumn), Value, dt760_085.V76_DataColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' V77 uses the same Decimal getter/setter plus read-only flag overload as V73.
    ''' </summary>
    Overloads Property V77() As Decimal
      Get
        Return GetFieldDec(Me(dt760_085.V77Column), dt760_085.V77Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_085.V77Column), Value, dt760_085.V77Column.ColumnName)
      End Set
    End Property

    Overloads ReadOnly Property V77(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_085.V77Column), dt760_085.V77Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' V55c1 is Decimal while its sibling V55c2 is Long, so the two use different read helpers
    ''' despite their shared prefix.
    ''' </summary>
    Overloads Property V55c1() As Decimal
      Get
        Return GetFieldDec(Me(dt760_085.V55c1Column), dt760_085.V55c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        SetField(Me(dt760_085.V55c1Column), Value, dt760_085.V55c1Column.ColumnName)
      End Set
    End Property

    Overloads ReadOnly Property V55c1(ByVal bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dt760_085.V55c1Column), dt760_085.V55c1Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Long fields read through GetFieldlong and follow the same pattern as the Decimal ones: False
    ''' in the settable overload, the caller's choice in the read-only one.
    ''' </summary>
    Overloads Property V55c2() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V55c2Column), dt760_085.V55c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V55c2Column), Value, dt760_085.V55c2Column.ColumnName)
      End Set
    End Property

    Overloads ReadOnly Property V55c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V55c2Column), dt760_085.V55c2Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The getter uses GetFieldShort with no flag, and these Int16 code fields have no read-only
    ''' overload.
    ''' </summary>
    Property V67Calc_c2() As Int16
      Get
        Return GetFieldShort(Me(dt760_085.V67Calc_c2Column), dt760_085.V67Calc_c2Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' The allowed set is checked by a substring match on the decimal text. For example, 2
        ' gives "2", which is found, so it is stored. 4 gives "4", which is not found. 12 gives
        ' "12" and -1 gives "-1"; neither appears because the digits are separated by '|', so both
        ' are rejected. Only the listed single digits pass.
        If "0|1|2|3".Contains(Value.ToString) Then
          SetField(Me(dt760_085.V67Calc_c2Column), Value, dt760_085.V67Calc_c2Column.ColumnName)
        Else
          ' After the dialog the setter returns normally: no exception reaches the caller and the
          ' column keeps its previous value. The column and table names in this text are literals
          ' and must be edited by hand if the column is renamed.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V67Calc_c2 della tabella 760_085", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' Same substring check as V67Calc_c2, but only 0, 1 or 2 pass. For example, 3 gives "3", which
    ''' is not in "0|1|2", so it is rejected.
    ''' </summary>
    Property V67Calc_c4() As Int16
      Get
        Return GetFieldShort(Me(dt760_085.V67Calc_c4Column), dt760_085.V67Calc_c4Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If "0|1|2".Contains(Value.ToString) Then
          SetField(Me(dt760_085.V67Calc_c4Column), Value, dt760_085.V67Calc_c4Column.ColumnName)
        Else
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V67Calc_c4 della tabella 760_085", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' Accepts only 0 or 1; any other Int16 shows the dialog and changes nothing.
    ''' </summary>
    Property V67Calc_c6() As Int16
      Get
        Return GetFieldShort(Me(dt760_085.V67Calc_c6Column), dt760_085.V67Calc_c6Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If "0|1".Contains(Value.ToString) Then
          SetField(Me(dt760_085.V67Calc_c6Column), Value, dt760_085.V67Calc_c6Column.ColumnName)
        Else
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V67Calc_c6 della tabella 760_085", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' The V68 code fields mirror V67 in the same order: c2 allows 0–3, c4 allows 0–2 and c6 allows
    ''' 0–1. If one list changes, its V67 or V68 counterpart must be checked to keep the two groups
    ''' aligned.
    ''' </summary>
    Property V68Calc_c2() As Int16
      Get
        Return GetFieldShort(Me(dt760_085.V68Calc_c2Column), dt760_085.V68Calc_c2Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Because the test is Contains on a string, extending the list to a two-digit code would
        ' also need its own separator handling. For example, adding "10" to the list would make
        ' Value 1 still match on "1", which is fine, but Value 0 would then match both "0" and
        ' part of "10".
        If "0|1|2|3".Contains(Value.ToString) Then
          SetField(Me(dt760_085.V68Calc_c2Column), Value, dt760_085.V68Calc_c2Column.ColumnName)
        Else
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V68Calc_c2 della tabella 760_085", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' Allows 0, 1 or 2, the same as V67Calc_c4.
    ''' </summary>
    Property V68Calc_c4() As Int16
      Get
        Return GetFieldShort(Me(dt760_085.V68Calc_c4Column), dt760_085.V68Calc_c4Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If "0|1|2".Contains(Value.ToString) Then
          SetField(Me(dt760_085.V68Calc_c4Column), Value, dt760_085.V68Calc_c4Column.ColumnName)
        Else
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V68Calc_c4 della tabella 760_085", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' Allows 0 or 1, the same as V67Calc_c6.
    ''' </summary>
    Property V68Calc_c6() As Int16
      Get
        Return GetFieldShort(Me(dt760_085.V68Calc_c6Column), dt760_085.V68Calc_c6Column.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        If "0|1".Contains(Value.ToString) Then
          SetField(Me(dt760_085.V68Calc_c6Column), Value, dt760_085.V68Calc_c6Column.ColumnName)
        Else
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna V68Calc_c6 della tabella 760_085", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' V32, V63 and V65 come in c1/c2 pairs that share the same Long pattern. A change to one
    ''' accessor usually belongs in bridator twin as well.
    ''' </summary>
    Overloads Property V32_c1() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V32_c1Column), dt760_085.V32_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V32_c1Column), Value, dt760_085.V32_c1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The read-only Long overload forwards bolNegative unchanged to GetFieldlong; the settable
    ''' V32_c1 above always forwards False.
    ''' </summary>
    Overloads ReadOnly Property V32_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V32_c1Column), dt760_085.V32_c1Column.ColumnName, bolNegative)
      End Get
    End Property


    Overloads Property V32_c2() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V32_c2Column), dt760_085.V32_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V32_c2Column), Value, dt760_085.V32_c2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' V32_c2 reads and writes its own column only; nothing here keeps it consistent with V32_c1.
    ''' </summary>
    Overloads ReadOnly Property V32_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V32_c2Column), dt760_085.V32_c2Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The V63 pair repeats the V32 pattern on its own two columns.
    ''' </summary>
    Overloads Property V63_c1() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V63_c1Column), dt760_085.V63_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V63_c1Column), Value, dt760_085.V63_c1Column.ColumnName)
      End Set
    End Property

    Overloads ReadOnly Property V63_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V63_c1Column), dt760_085.V63_c1Column.ColumnName, bolNegative)
      End Get
    End Property


    Overloads Property V63_c2() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V63_c2Column), dt760_085.V63_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V63_c2Column), Value, dt760_085.V63_c2Column.ColumnName)
      End Set
    End Property

    Overloads ReadOnly Property V63_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V63_c2Column), dt760_085.V63_c2Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The V65 pair is the last of the c1/c2 Long pairs and follows the same pattern.
    ''' </summary>
    Overloads Property V65_c1() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V65_c1Column), dt760_085.V65_c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V65_c1Column), Value, dt760_085.V65_c1Column.ColumnName)
      End Set
    End Property

    Overloads ReadOnly Property V65_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V65_c1Column), dt760_085.V65_c1Column.ColumnName, bolNegative)
      End Get
    End Property


    Overloads Property V65_c2() As Long
      Get
        Return GetFieldlong(Me(dt760_085.V65_c2Column), dt760_085.V65_c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_085.V65_c2Column), Value, dt760_085.V65_c2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like every flag overload in this class, this one has no setter, so writes must use the
    ''' parameterless V65_c2.
    ''' </summary>
    Overloads ReadOnly Property V65_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_085.V65_c2Column), dt760_085.V65_c2Column.ColumnName, bolNegative)
      End Get
    End Property


  End Class

End Class
