' Exposes the fields of one row of the 760_027 table as typed properties, each reading through
' GetFieldlong, GetFieldShort or GetFieldString and writing through SetField with the column
' object and its ColumnName. Int64 fields come in pairs: a read-write property that passes False
' as the last argument of GetFieldlong, and a read-only overload that forwards the caller's
' bolNegative flag instead. Several Int16 setters first check the value against a fixed
' pipe-separated list. On a mismatch they show a message box and return, so the row keeps its old
' value and no exception reaches the caller.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_Obbligatori
  Inherits DataSetBase

  Partial Public Class _760_027Row
    Inherits DataRowBase

    ''' <summary>
    ''' The parameterless form always reads with bolNegative set to False. Both forms read the same
    ''' column and differ only in that third argument to GetFieldlong.
    ''' </summary>
    Public Property Q62AltriCre_Ires() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q62AltriCre_IresColumn), dt760_027.Q62AltriCre_IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' The column object and its name travel together into SetField, as in every setter here,
        ' so a renamed column must stay consistent in both arguments.
        SetField(Me(dt760_027.Q62AltriCre_IresColumn), value, dt760_027.Q62AltriCre_IresColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload has no setter. Writes go through the parameterless property above, and this
    ''' form only changes how the stored value is read back.
    ''' </summary>
    Public ReadOnly Property Q62AltriCre_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q62AltriCre_IresColumn), dt760_027.Q62AltriCre_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Q62ImpAcc_Ires() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q62ImpAcc_IresColumn), dt760_027.Q62ImpAcc_IresColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.Q62ImpAcc_IresColumn), value, dt760_027.Q62ImpAcc_IresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Q62ImpAcc_Ires(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q62ImpAcc_IresColumn), dt760_027.Q62ImpAcc_IresColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same read-write plus read-only overload pattern as the Q62 fields, bound to its own column
    ''' of dt760_027.
    ''' </summary>
    Public Property PN1_E_daRA_Dom() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.PN1_E_daRA_DomColumn), dt760_027.PN1_E_daRA_DomColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.PN1_E_daRA_DomColumn), value, dt760_027.PN1_E_daRA_DomColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PN1_E_daRA_Dom(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.PN1_E_daRA_DomColumn), dt760_027.PN1_E_daRA_DomColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PN1_E_daRA_Agr() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.PN1_E_daRA_AgrColumn), dt760_027.PN1_E_daRA_AgrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.PN1_E_daRA_AgrColumn), value, dt760_027.PN1_E_daRA_AgrColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PN1_E_daRA_Agr(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.PN1_E_daRA_AgrColumn), dt760_027.PN1_E_daRA_AgrColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property PN1_E_daRB() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.PN1_E_daRBColumn), dt760_027.PN1_E_daRBColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.PN1_E_daRBColumn), value, dt760_027.PN1_E_daRBColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PN1_E_daRB(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.PN1_E_daRBColumn), dt760_027.PN1_E_daRBColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Q80c1 and Q80c2 follow the identical Int64 pair pattern, so adding another such field means
    ''' copying both the read-write property and the flagged overload.
    ''' </summary>
    Public Property Q80c1() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q80c1Column), dt760_027.Q80c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.Q80c1Column), value, dt760_027.Q80c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Q80c1(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q80c1Column), dt760_027.Q80c1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Q80c2() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q80c2Column), dt760_027.Q80c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.Q80c2Column), value, dt760_027.Q80c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Q80c2(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.Q80c2Column), dt760_027.Q80c2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' String fields have no bolNegative variant, because GetFieldString takes only the column and
    ''' its name.
    ''' </summary>
    Public Property ForzaDati() As String
      Get
        Return GetFieldString(Me(dt760_027.ForzaDatiColumn), dt760_027.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_027.ForzaDatiColumn), value, dt760_027.ForzaDatiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Int16 fields are read through GetFieldShort, which has no sign flag. This setter, unlike the
    ''' S_ ones below, stores any Int16 without checking it.
    ''' </summary>
    Public Property Provenienza() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.ProvenienzaColumn), dt760_027.ProvenienzaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_027.ProvenienzaColumn), value, dt760_027.ProvenienzaColumn.ColumnName)
      End Set
    End Property
    Public Property ForzaQuadroSocNoOp() As String
      Get
        Return GetFieldString(Me(dt760_027.ForzaQuadroSocNoOpColumn), dt760_027.ForzaQuadroSocNoOpColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_027.ForzaQuadroSocNoOpColumn), value, dt760_027.ForzaQuadroSocNoOpColumn.ColumnName)
      End Set
    End Property
    Public Property S_Impegno() As String
      Get
        Return GetFieldString(Me(dt760_027.S_ImpegnoColumn), dt760_027.S_ImpegnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_027.S_ImpegnoColumn), value, dt760_027.S_ImpegnoColumn.ColumnName)
      End Set
    End Property
    Public Property S_SogNoObb() As String
      Get
        Return GetFieldString(Me(dt760_027.S_SogNoObbColumn), dt760_027.S_SogNoObbColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_027.S_SogNoObbColumn), value, dt760_027.S_SogNoObbColumn.ColumnName)
      End Set
    End Property
    Public Property S_CausaEscl() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.S_CausaEsclColumn), dt760_027.S_CausaEsclColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' The list is split on the pipe character, so only whole tokens match. For example, 11
        ' passes, but 1 is rejected even though it appears inside "11". On rejection the message
        ' box names the value and Return skips SetField.
        If Not "0|2|6|7|8|9|11".Split("|"c).Contains(value.ToString()) Then MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_CausaEscl della tabella 760_027") : Return
        ' Reached only when the value is one of the listed codes 0, 2, 6, 7, 8, 9 or 11.
        SetField(Me(dt760_027.S_CausaEsclColumn), value, dt760_027.S_CausaEsclColumn.ColumnName)
      End Set
    End Property

    Public Property S_CausaDisap() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.S_CausaDisapColumn), dt760_027.S_CausaDisapColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Here the check searches for the value's decimal text anywhere in the whole string rather
        ' than among split tokens. For example, 5 is found and written, while 1 is not found and
        ' triggers the message box. 99 passes through its own segment.
        If Not "0|2|3|4|5|6|7|8|9|99".Contains(value.ToString()) Then MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_CausaDisap della tabella 760_027") : Return
        ' The write happens only after the text search succeeds. A rejected value leaves the
        ' column exactly as it was.
        SetField(Me(dt760_027.S_CausaDisapColumn), value, dt760_027.S_CausaDisapColumn.ColumnName)
      End Set
    End Property

    Public Property S_ImpRedd() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.S_ImpReddColumn), dt760_027.S_ImpReddColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Uses the same text search over "0|1|2|3", so 3 is stored while 4 shows the message box.
        ' The setter returns silently after the box, and a caller cannot tell from the property
        ' that nothing was written.
        If Not "0|1|2|3".Contains(value.ToString()) Then MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_ImpRedd della tabella 760_027") : Return
        SetField(Me(dt760_027.S_ImpReddColumn), value, dt760_027.S_ImpReddColumn.ColumnName)
      End Set
    End Property

    Public Property S_Irap() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.S_IrapColumn), dt760_027.S_IrapColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Uses the same allowed set and the same text-search check as S_ImpRedd, so the two lists
        ' must be kept in step by hand if either changes.
        If Not "0|1|2|3".Contains(value.ToString()) Then MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_Irap della tabella 760_027") : Return
        SetField(Me(dt760_027.S_IrapColumn), value, dt760_027.S_IrapColumn.ColumnName)
      End Set
    End Property

    Public Property S_IVA() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.S_IVAColumn), dt760_027.S_IVAColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Shares the 0 to 3 list with S_ImpRedd and S_Irap. The message text names this column so
        ' the user can tell which field refused the value.
        If Not "0|1|2|3".Contains(value.ToString()) Then MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_IVA della tabella 760_027") : Return
        SetField(Me(dt760_027.S_IVAColumn), value, dt760_027.S_IVAColumn.ColumnName)
      End Set
    End Property

    Public Property S_CasiPar() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.S_CasiParColumn), dt760_027.S_CasiParColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' This is the narrowest list, where only 0, 1 or 2 are searched for. For example, 3 is
        ' rejected and the previous value stays in the row.
        If Not "0|1|2".Contains(value.ToString()) Then MsgBox($"Il valore {value.ToString()} non e' un valore ammesso nel combo associato alla colonna S_CasiPar della tabella 760_027") : Return
        SetField(Me(dt760_027.S_CasiParColumn), value, dt760_027.S_CasiParColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is an Int16 with no list check, so any value in the Int16 range reaches SetField
    ''' unchanged.
    ''' </summary>
    Public Property A2020_GG() As Int16
      Get
        Return GetFieldShort(Me(dt760_027.A2020_GGColumn), dt760_027.A2020_GGColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(dt760_027.A2020_GGColumn), value, dt760_027.A2020_GGColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The A2020 amounts revert to the Int64 pair pattern, with a read-write property reading with
    ''' False and a flagged read-only overload.
    ''' </summary>
    Public Property A2020_Beni() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.A2020_BeniColumn), dt760_027.A2020_BeniColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.A2020_BeniColumn), value, dt760_027.A2020_BeniColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A2020_Beni(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.A2020_BeniColumn), dt760_027.A2020_BeniColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A2020_ImmA10() As Int64
      Get
        Return GetFieldlong(Me(dt760_027.A2020_ImmA10Column), dt760_027.A2020_ImmA10Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(dt760_027.A2020_ImmA10Column), value, dt760_027.A2020_ImmA10Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This last overload forwards bolNegative to GetFieldlong for A2020_ImmA10, in the same way as
    ''' the other Int64 fields.
    ''' </summary>
    Public ReadOnly Property A2020_ImmA10(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_027.A2020_ImmA10Column), dt760_027.A2020_ImmA10Column.ColumnName, bolNegative)
      End Get
    End Property
  End Class

End Class
