Option Explicit On

Partial Public Class dsTmpTraSC
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class X806RGEntiRow
    Inherits DataRow
    ''' <summary>
    ''' Reads and writes one flag column of this row, finding the column object through the row's
    ''' dtX806RGEnti table reference. A round trip keeps the value: setting True then reading gives
    ''' True, and setting False then reading gives False by way of DBNull.
    ''' </summary>
    Public Property X806_TraVariazione() As Boolean
      Get
        ' CType of DBNull to Boolean raises InvalidCastException, and catching it is what turns
        ' a null column into False. Only that exception is caught; any other error, such as one
        ' from an unset table reference, reaches the caller.
        Try
          ' The row's default indexer returns the current value of the column. When the column
          ' holds True, the cast succeeds and no exception is raised.
          Return CType(Me(Me.dtX806RGEnti.X806_TraVariazioneColumn), Boolean)
        Catch e As InvalidCastException
          ' An unset column and one cleared by the setter both end up here, so this property
          ' cannot tell a caller which of the two it was.
          Return False
        End Try
      End Get
      Set(ByVal Value As Boolean)
        ' False is stored as DBNull, so this setter leaves the column either DBNull or True.
        ' Code reading the raw column must treat DBNull as False.
        If Value = False Then
          ' Writing DBNull instead of False keeps the stored data down to two states. A later read
          ' turns DBNull back into False through the getter's catch.
          Me(Me.dtX806RGEnti.X806_TraVariazioneColumn) = System.Convert.DBNull
        Else
          ' Only True gets past the test above, so Value is always True on this line.
          Me(Me.dtX806RGEnti.X806_TraVariazioneColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' A value written through this setter holds at most one character. The getter returns whatever
    ''' the column holds without cutting it, so longer text placed in the column by other means
    ''' comes back at full length.
    ''' </summary>
    Public Property X806_S144VarCritVal() As String
      Get
        Try
          ' For String, CType of DBNull also raises InvalidCastException, so an unset field
          ' reads as "" rather than Nothing.
          Return CType(Me(Me.dtX806RGEnti.X806_S144VarCritValColumn), String)
        Catch e As InvalidCastException
          ' This matches the setter: writing "" or Nothing stores DBNull, and reading it back
          ' yields "", so Nothing never comes back from this property.
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        ' In VB, Nothing compared with "" is True, so both Nothing and "" store DBNull. A single
        ' space is not empty and is kept.
        If (Value = "") Then
          Me(Me.dtX806RGEnti.X806_S144VarCritValColumn) = System.Convert.DBNull
        Else
          ' Only the first character is kept, so "AB" stores "A". Longer input is cut without
          ' error.
          Me(Me.dtX806RGEnti.X806_S144VarCritValColumn) = Left(Value, 1)
        End If
      End Set
    End Property
    ''' <summary>
    ''' This amount follows the zero-as-null rule. Negative values are not zero and are stored as
    ''' they are.
    ''' </summary>
    Public Property X806_S290PerPres() As Decimal
      Get
        ' The amount is read through the same column lookup, and this getter does no rounding, so
        ' a stored 125.50 comes back as 125.50.
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_S290PerPresColumn), Decimal)
        Catch e As InvalidCastException
          ' This catch is reached for DBNull, which the setter writes for zero. Writing 0 and
          ' reading it back therefore gives 0 again, even though the column holds no number.
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        ' 0.00D equals 0 and is also stored as DBNull, while 0.01 is kept. Code reading the raw
        ' column gets DBNull, not 0, for every amount left at zero.
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_S290PerPresColumn) = System.Convert.DBNull
        Else
          ' Any nonzero amount is written as passed, with no rounding or range check in this
          ' setter.
          Me(Me.dtX806RGEnti.X806_S290PerPresColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' This amount uses the same zero-as-null rule as X806_S290PerPres, as does every Decimal
    ''' property below.
    ''' </summary>
    Public Property X806_TotaleErog() As Decimal
      Get
        ' Example: a row never given this amount reads 0 through the catch below, the same as a
        ' row whose amount was set to 0.
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_TotaleErogColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        ' The integer literal 0 is widened to Decimal for the comparison, so a zero Decimal of any
        ' scale matches and is cleared.
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_TotaleErogColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_TotaleErogColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' The ErogLib amounts from LettA through 17bis each have their own column. Setting one never
    ''' changes another, and each reads 0 while it is unset.
    ''' </summary>
    Public Property X806_ErogLibLettA() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettAColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettAColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettAColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Follows the same pattern as LettA. Only the column object differs, so a change to the
    ''' zero-as-null handling has to be made in each of these properties separately.
    ''' </summary>
    Public Property X806_ErogLibLettB() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettBColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettBColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettBColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_ErogLibLettD() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettDColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettDColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettDColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Example: setting 250 stores 250 and reads back 250. Setting 0 afterwards clears the column,
    ''' and the next read gives 0.
    ''' </summary>
    Public Property X806_ErogLibLettG() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettGColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettGColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettGColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_ErogLibLettH() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettHColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettHColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettHColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_ErogLibLettO() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettOColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettOColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettOColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' This amount is separate from X806_ErogLibLettO above. The two share no column, so each keeps
    ''' its own zero-as-null state.
    ''' </summary>
    Public Property X806_ErogLibLettO_ter() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettO_terColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettO_terColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettO_terColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_ErogLibLettDed() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLibLettDedColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLibLettDedColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLibLettDedColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' As with the other amounts, nothing here relates this value to X806_TotaleErog or to the
    ''' other ErogLib columns. Any total across them is not enforced by these accessors.
    ''' </summary>
    Public Property X806_ErogLib17bis() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_ErogLib17bisColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_ErogLib17bisColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_ErogLib17bisColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Filler07 is a Decimal, unlike the String fillers Filler02 and Filler14 below, so a cleared
    ''' Filler07 reads back as 0, not as "".
    ''' </summary>
    Public Property X806_Filler07() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_Filler07Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_Filler07Column) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_Filler07Column) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' The cast converts the stored value to Decimal. A row that never had this amount set, and one
    ''' set to 0, give the same 0.
    ''' </summary>
    Public Property X806_BeniLocFin() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_BeniLocFinColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_BeniLocFinColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_BeniLocFinColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_AltriBeniStrum() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_AltriBeniStrumColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_AltriBeniStrumColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_AltriBeniStrumColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' This flag uses the same False-as-null rule as X806_TraVariazione, so the raw column holds
    ''' only DBNull or True.
    ''' </summary>
    Public Property X806_EsenteIva() As Boolean
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_EsenteIvaColumn), Boolean)
        Catch e As InvalidCastException
          Return False
        End Try
      End Get
      Set(ByVal Value As Boolean)
        ' Because False clears the column, setting True and then False leaves this column DBNull
        ' again.
        If Value = False Then
          Me(Me.dtX806RGEnti.X806_EsenteIvaColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_EsenteIvaColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Example: setting 1000.00 stores 1000.00. Setting 0.00 later replaces it with DBNull, and the
    ''' getter then returns 0.
    ''' </summary>
    Public Property X806_VolAff() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_VolAffColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_VolAffColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_VolAffColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Each amount from here to X806_AltraIva keeps its own column. A write to one leaves every
    ''' other column of the row untouched.
    ''' </summary>
    Public Property X806_F32_StudiB() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_F32_StudiBColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_F32_StudiBColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_F32_StudiBColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_AltreOp() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_AltreOpColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_AltreOpColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_AltreOpColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' X806_Iva and the tax-related amounts after it are stored separately. No setter here computes
    ''' one from another, so any relation among them is not checked by these properties.
    ''' </summary>
    Public Property X806_Iva() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_IvaColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_IvaColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_IvaColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' This amount follows the same rule: zero clears the column, and any other value, including a
    ''' negative one, is written unchanged.
    ''' </summary>
    Public Property X806_SplitPayment() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_SplitPaymentColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_SplitPaymentColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_SplitPaymentColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' X806_IvaDiCuiAnniPrec and X806_IvaDiCuiAnnoCorr below are each stored on their own. Nothing
    ''' in these accessors compares their sum with X806_Iva.
    ''' </summary>
    Public Property X806_IvaDiCuiAnniPrec() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_IvaDiCuiAnniPrecColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_IvaDiCuiAnniPrecColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_IvaDiCuiAnniPrecColumn) = Value
        End If
      End Set
    End Property
    Public Property X806_IvaDiCuiAnnoCorr() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_IvaDiCuiAnnoCorrColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_IvaDiCuiAnnoCorrColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_IvaDiCuiAnnoCorrColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Example: setting 0.5 stores 0.5 because it is not zero. Only an exact zero of any scale
    ''' takes the DBNull branch.
    ''' </summary>
    Public Property X806_IvaIntrattenimento() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_IvaIntrattenimentoColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_IvaIntrattenimentoColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_IvaIntrattenimentoColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' This getter uses the same catch as the other amounts, so only the cast failure caused by
    ''' DBNull becomes 0, and other exceptions still reach the caller.
    ''' </summary>
    Public Property X806_F35_StudiC() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_F35_StudiCColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_F35_StudiCColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_F35_StudiCColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' The last amount before the fillers follows the same zero-as-null pattern, so the notes above
    ''' on the raw column holding DBNull apply here too.
    ''' </summary>
    Public Property X806_AltraIva() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_AltraIvaColumn), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_AltraIvaColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_AltraIvaColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' The text is cut to 7 characters without error. "ABCDEFGHIJ" stores "ABCDEFG", and a value
    ''' of 7 characters or fewer is kept whole.
    ''' </summary>
    Public Property X806_Filler02() As String
      Get
        ' Reading never cuts the text. A value loaded straight into the column with more than 7
        ' characters comes back whole.
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_Filler02Column), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        ' Both Nothing and "" clear the column, so only text of at least one character reaches
        ' Left below.
        If (Value = "") Then
          Me(Me.dtX806RGEnti.X806_Filler02Column) = System.Convert.DBNull
        Else
          ' Spaces count like any other character, so the eight-character "ABCDEF G" stores
          ' "ABCDEF ".
          Me(Me.dtX806RGEnti.X806_Filler02Column) = Left(Value, 7)
        End If
      End Set
    End Property
    ''' <summary>
    ''' This field uses the same empty-as-null rule as X806_S144VarCritVal.
    ''' </summary>
    Public Property X806_Filler14() As String
      Get
        ' Returns the column text as stored. A value written through the setter below is at most
        ' one character long, but text placed in the column directly is not shortened here.
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_Filler14Column), String)
        Catch e As InvalidCastException
          Return ""
        End Try
      End Get
      Set(ByVal Value As String)
        If (Value = "") Then
          Me(Me.dtX806RGEnti.X806_Filler14Column) = System.Convert.DBNull
        Else
          ' Like X806_S144VarCritVal, only the first character is kept.
          Me(Me.dtX806RGEnti.X806_Filler14Column) = Left(Value, 1)
        End If
      End Set
    End Property
    ''' <summary>
    ''' This flag also uses the False-as-null rule, so an unset flag and a cleared one both read
    ''' as False.
    ''' </summary>
    Public Property X806_FlagComp() As Boolean
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_FlagCompColumn), Boolean)
        Catch e As InvalidCastException
          Return False
        End Try
      End Get
      Set(ByVal Value As Boolean)
        ' Setting True and then False leaves this column DBNull again, the same state a read of
        ' False comes from in every other flag here.
        If Value = False Then
          Me(Me.dtX806RGEnti.X806_FlagCompColumn) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_FlagCompColumn) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' The three CompPosZ90x amounts each follow the zero-as-null rule, so a zero in any of them
    ''' reads back as 0 but is held as DBNull.
    ''' </summary>
    Public Property X806_CompPosZ901() As Decimal
      Get
        ' Example: setting X806_CompPosZ901 to 12 and X806_CompPosZ902 to 0 stores 12 and DBNull.
        ' Reading both gives 12 and 0.
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_CompPosZ901Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_CompPosZ901Column) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_CompPosZ901Column) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' Like Z901, this amount clears only its own column on zero. It does not depend on the values
    ''' of Z901 or Z903.
    ''' </summary>
    Public Property X806_CompPosZ902() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_CompPosZ902Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_CompPosZ902Column) = System.Convert.DBNull
        Else
          Me(Me.dtX806RGEnti.X806_CompPosZ902Column) = Value
        End If
      End Set
    End Property
    ''' <summary>
    ''' This is the last of the three. Its getter turns DBNull into 0 exactly as the other two do.
    ''' </summary>
    Public Property X806_CompPosZ903() As Decimal
      Get
        Try
          Return CType(Me(Me.dtX806RGEnti.X806_CompPosZ903Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal Value As Decimal)
        If Value = 0 Then
          Me(Me.dtX806RGEnti.X806_CompPosZ903Column) = System.Convert.DBNull
        Else
          ' This line is reached only for a nonzero amount, and the new value replaces whatever
          ' the column held before, DBNull included.
          Me(Me.dtX806RGEnti.X806_CompPosZ903Column) = Value
        End If
      End Set
    End Property

  End Class

End Class
