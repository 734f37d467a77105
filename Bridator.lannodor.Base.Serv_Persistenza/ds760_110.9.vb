' Typed accessors for one row of the 760_110 table, declared inside the partial dataset class
' ds760_110 as its row class _760_110Row. Every property works on a single column of the row:
' getters pass the column item and the column name to GetFieldlong or GetFieldString, and setters
' pass the value and the column name to SetField. Numeric columns come in pairs, a read/write
' property whose getter hard-codes False as the Boolean flag and a read-only overload that
' forwards the caller's flag. Text columns follow in groups suffixed _1 and _2, plus a type code
' suffixed _3. Only the type and state codes are checked against fixed option lists before
' storing.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_110
  Inherits DataSetBase
#Region "Classe interna"

  Partial Public Class _760_110Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' RitAcc has only this flag-taking read-only form here, and the flag goes straight to
    ''' GetFieldlong, so what True changes is decided there and not in this class.
    ''' </summary>
    Public ReadOnly Property RitAcc(ByVal bolNegative As Boolean) As Long
      Get
        ' The getter takes the item through Me(column) and hands it to GetFieldlong together with
        ' the column's name; no conversion to Long happens in this class.
        Return GetFieldlong(Me(dt760_110.RitAccColumn), dt760_110.RitAccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The parameterless getter makes the same call as the overload below with False, so
    ''' RitAccRN_Trust and RitAccRN_Trust(False) return the same value.
    ''' </summary>
    Public Property RitAccRN_Trust() As Long
      Get
        Return GetFieldlong(Me(dt760_110.RitAccRN_TrustColumn), dt760_110.RitAccRN_TrustColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The column item and the name passed to SetField are both taken from
        ' RitAccRN_TrustColumn; if either were taken from another column, the value and the name
        ' SetField receives would refer to different columns.
        SetField(Me(dt760_110.RitAccRN_TrustColumn), value, dt760_110.RitAccRN_TrustColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' VB tells the two RitAccRN_Trust forms apart by argument count. This form has no setter, so
    ''' any assignment must use the form without arguments.
    ''' </summary>
    Public ReadOnly Property RitAccRN_Trust(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.RitAccRN_TrustColumn), dt760_110.RitAccRN_TrustColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pair layout as RitAccRN_Trust, on the Redd_Rid column: a read/write form plus a
    ''' read-only form taking the flag.
    ''' </summary>
    Public Property Redd_Rid() As Long
      Get
        Return GetFieldlong(Me(dt760_110.Redd_RidColumn), dt760_110.Redd_RidColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.Redd_RidColumn), value, dt760_110.Redd_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Redd_Rid(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.Redd_RidColumn), dt760_110.Redd_RidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property PerdAnno_Rid() As Long
      Get
        Return GetFieldlong(Me(dt760_110.PerdAnno_RidColumn), dt760_110.PerdAnno_RidColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.PerdAnno_RidColumn), value, dt760_110.PerdAnno_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdAnno_Rid(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.PerdAnno_RidColumn), dt760_110.PerdAnno_RidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property PerPiena_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_110.PerPiena_IresColumn), dt760_110.PerPiena_IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.PerPiena_IresColumn), value, dt760_110.PerPiena_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerPiena_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.PerPiena_IresColumn), dt760_110.PerPiena_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property DiCui_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_110.DiCui_IresColumn), dt760_110.DiCui_IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.DiCui_IresColumn), value, dt760_110.DiCui_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property DiCui_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.DiCui_IresColumn), dt760_110.DiCui_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property PerdImp_Rid() As Long
      Get
        Return GetFieldlong(Me(dt760_110.PerdImp_RidColumn), dt760_110.PerdImp_RidColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.PerdImp_RidColumn), value, dt760_110.PerdImp_RidColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PerdImp_Rid(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.PerdImp_RidColumn), dt760_110.PerdImp_RidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property ReddTrust_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_110.ReddTrust_IresColumn), dt760_110.ReddTrust_IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.ReddTrust_IresColumn), value, dt760_110.ReddTrust_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ReddTrust_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.ReddTrust_IresColumn), dt760_110.ReddTrust_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This is the last numeric pair before the text groups. Each pair hard-codes False in its
    ''' parameterless getter, so a caller that needs True must call the overload.
    ''' </summary>
    Public Property RedRid_Ires() As Long
      Get
        Return GetFieldlong(Me(dt760_110.RedRid_IresColumn), dt760_110.RedRid_IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.RedRid_IresColumn), value, dt760_110.RedRid_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RedRid_Ires(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.RedRid_IresColumn), dt760_110.RedRid_IresColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Matching is exact against the two options. Two spaces or "60" are stored. A single space, or
    ''' "60 " with a trailing blank, shows the message and is not stored.
    ''' </summary>
    Public Property AgevTerrTipo_1() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrTipo_1Column), dt760_110.AgevTerrTipo_1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The text "  |60" is split into its options, and only "  " and "60" pass. A Nothing value
        ' skips the check and clears the column.
        If value IsNot Nothing AndAlso Not (("  |60".Split("|"c)).Contains(value.ToString)) Then
          ' MsgBox is modal and no exception is raised before the Return below, so the calling
          ' code cannot tell from the assignment alone that the value was refused. Reading the
          ' property back shows the unchanged value.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_1 della tabella 760_110", value.ToString))
          ' Returning here leaves the stored field as it was, so the row keeps bridator previous code
          ' after a rejected assignment.
          Return
        End If
        ' This line is reached only when value is Nothing or one of the two options.
        SetField(Me(dt760_110.AgevTerrTipo_1Column), value, dt760_110.AgevTerrTipo_1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' State code of the first entry. It is checked like the type code, but against its own list of
    ''' seven single-character options.
    ''' </summary>
    Public Property AgevTerrStato_1() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrStato_1Column), dt760_110.AgevTerrStato_1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Same whole-entry test as the type code. Single letters A to F and a space pass; "|" and longer
        ' pieces such as "A|B" fail. Lowercase letters fail because Contains is
        ' case-sensitive.
        If value IsNot Nothing AndAlso Not ((" |A|B|C|D|E|F").Split("|"c).Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_1 della tabella 760_110", value.ToString))
          ' On rejection the field keeps bridator previous value, as with the type code.
          Return
        End If
        SetField(Me(dt760_110.AgevTerrStato_1Column), value, dt760_110.AgevTerrStato_1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Unlike the type and state codes, this text column is stored exactly as given, with no check
    ''' on bridator content or length.
    ''' </summary>
    Public Property AgevTerrAnnDecor_1() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrAnnDecor_1Column), dt760_110.AgevTerrAnnDecor_1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_110.AgevTerrAnnDecor_1Column), value, dt760_110.AgevTerrAnnDecor_1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like AgevTerrAnnDecor_1, this column is written without any check.
    ''' </summary>
    Public Property AgevTerrAnnRich_1() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrAnnRich_1Column), dt760_110.AgevTerrAnnRich_1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_110.AgevTerrAnnRich_1Column), value, dt760_110.AgevTerrAnnRich_1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This column is also free text: the setter goes straight to SetField with no option list.
    ''' </summary>
    Public Property AgevTerrPr_1() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrPr_1Column), dt760_110.AgevTerrPr_1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_110.AgevTerrPr_1Column), value, dt760_110.AgevTerrPr_1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The column is referenced as AvegTerrReddito_1Column, spelled Aveg rather than the Agev of
    ''' the rest of its group, so a search on the group prefix will not find it.
    ''' </summary>
    Public Property AvegTerrReddito_1() As Long
      Get
        Return GetFieldlong(Me(dt760_110.AvegTerrReddito_1Column), dt760_110.AvegTerrReddito_1Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.AvegTerrReddito_1Column), value, dt760_110.AvegTerrReddito_1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is the flag-taking read-only form for the same column. It returns the value written by
    ''' the setter above, read through GetFieldlong with the caller's flag.
    ''' </summary>
    Public ReadOnly Property AvegTerrReddito_1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.AvegTerrReddito_1Column), dt760_110.AvegTerrReddito_1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The second entry repeats the first column for column. Each member reads and writes its _2
    ''' column and keeps the same checks as its _1 counterpart.
    ''' </summary>
    Public Property AgevTerrTipo_2() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrTipo_2Column), dt760_110.AgevTerrTipo_2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Same check and message-box rejection as AgevTerrTipo_1. Keep the allowed text
        ' identical across the three entries.
        If value IsNot Nothing AndAlso Not (("  |60".Split("|"c)).Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_2 della tabella 760_110", value.ToString))
          Return
        End If
        SetField(Me(dt760_110.AgevTerrTipo_2Column), value, dt760_110.AgevTerrTipo_2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Validated like AgevTerrStato_1. "A" is stored, while "a" or "A " shows the message and
    ''' leaves the column unchanged.
    ''' </summary>
    Public Property AgevTerrStato_2() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrStato_2Column), dt760_110.AgevTerrStato_2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Nothing skips the test entirely, so assigning Nothing always reaches SetField whatever
        ' the option list holds.
        If value IsNot Nothing AndAlso Not ((" |A|B|C|D|E|F").Split("|"c).Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrStato_2 della tabella 760_110", value.ToString))
          ' Leaving here means SetField is not called, so no write happens for the rejected code.
          Return
        End If
        SetField(Me(dt760_110.AgevTerrStato_2Column), value, dt760_110.AgevTerrStato_2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Free text like AgevTerrAnnDecor_1: no option list guards it.
    ''' </summary>
    Public Property AgevTerrAnnDecor_2() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrAnnDecor_2Column), dt760_110.AgevTerrAnnDecor_2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_110.AgevTerrAnnDecor_2Column), value, dt760_110.AgevTerrAnnDecor_2Column.ColumnName)
      End Set
    End Property

    Public Property AgevTerrAnnRich_2() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrAnnRich_2Column), dt760_110.AgevTerrAnnRich_2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_110.AgevTerrAnnRich_2Column), value, dt760_110.AgevTerrAnnRich_2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Stored as given, like AgevTerrPr_1.
    ''' </summary>
    Public Property AgevTerrPr_2() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrPr_2Column), dt760_110.AgevTerrPr_2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_110.AgevTerrPr_2Column), value, dt760_110.AgevTerrPr_2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Numeric pair for the second entry, spelled Aveg like AvegTerrReddito_1. The getter
    ''' hard-codes False, as in every other pair.
    ''' </summary>
    Public Property AvegTerrReddito_2() As Long
      Get
        Return GetFieldlong(Me(dt760_110.AvegTerrReddito_2Column), dt760_110.AvegTerrReddito_2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_110.AvegTerrReddito_2Column), value, dt760_110.AvegTerrReddito_2Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload on the same column as the property above. It has no setter, so writes
    ''' must use the form without arguments.
    ''' </summary>
    Public ReadOnly Property AvegTerrReddito_2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_110.AvegTerrReddito_2Column), dt760_110.AvegTerrReddito_2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Type code of the third entry. It accepts the same two options as the first two type codes.
    ''' </summary>
    Public Property AgevTerrTipo_3() As String
      Get
        Return GetFieldString(Me(dt760_110.AgevTerrTipo_3Column), dt760_110.AgevTerrTipo_3Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Same check and message-box rejection as AgevTerrTipo_1.
        If value IsNot Nothing AndAlso Not (("  |60".Split("|"c)).Contains(value.ToString)) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna AgevTerrTipo_3 della tabella 760_110", value.ToString))
          Return
        End If
        ' Example: assigning "60" stores it here. Assigning "6" stops at the Return above, so this
        ' line does not run.
        SetField(Me(dt760_110.AgevTerrTipo_3Column), value, dt760_110.AgevTerrTipo_3Column.ColumnName)
      End Set
    End Property

  End Class

#End Region

End Class
