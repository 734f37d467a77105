Partial Public Class ds760_004
Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_004Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' Code column paired by name with VarAumVal20. Each setter writes only bridator own column, so the
    ''' code and the amount must be set separately, and nothing here keeps them in step.
    ''' </summary>
    Public Property VarAumCod20() As String
      Get
        ' The getter finds the column object through dt760_004, reads this row's cell by indexing
        ' the row with that column, and passes both the raw cell value and the column's name to
        ' GetFieldString, which produces the returned string.
        Return Me.GetFieldString(Me(Me.dt760_004.VarAumCod20Column), Me.dt760_004.VarAumCod20Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The setter does not assign through the row indexer. It passes the cell's current value,
        ' the new string and the column name to SetField, so every write to this column goes
        ' through that base method.
        Me.SetField(Me(Me.dt760_004.VarAumCod20Column), value, Me.dt760_004.VarAumCod20Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Amount held as a Long, so only whole numbers fit in this column. The plain getter passes
    ''' False for bolNegative.
    ''' </summary>
    Public Property VarAumVal20() As Long
      Get
        ' Same lookup as the string getter, but routed to GetFieldLong with a third argument. The
        ' literal False here is the only thing that sets this form apart from the overload that
        ' takes bolNegative.
        Return Me.GetFieldLong(Me(Me.dt760_004.VarAumVal20Column), Me.dt760_004.VarAumVal20Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The parameter is a Long, so an Integer or Short assigned by a caller is widened before
        ' SetField receives it.
        Me.SetField(Me(Me.dt760_004.VarAumVal20Column), value, Me.dt760_004.VarAumVal20Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload that forwards the caller's bolNegative flag to GetFieldLong, where the
    ''' parameterless property always passes False. It has no setter, so writes go only through the
    ''' parameterless form.
    ''' </summary>
    Public ReadOnly Property VarAumVal20(ByVal bolNegative As Boolean) As Long
      Get
        ' VB tells the two VarAumVal20 properties apart by their argument lists. A plain
        ' row.VarAumVal20 binds to the form above, while row.VarAumVal20(True) binds to this one.
        Return Me.GetFieldLong(Me(Me.dt760_004.VarAumVal20Column), Me.dt760_004.VarAumVal20Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Second code and amount pair, built exactly like VarAumCod20 and VarAumVal20. Only the column
    ''' objects taken from dt760_004 differ, so a copy-paste slip in a column name here would read
    ''' or write the 20 columns instead.
    ''' </summary>
    Public Property VarAumCod21() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_004.VarAumCod21Column), Me.dt760_004.VarAumCod21Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_004.VarAumCod21Column), value, Me.dt760_004.VarAumCod21Column.ColumnName)
      End Set
    End Property
    Public Property VarAumVal21() As Long
      Get
        ' Worked case: row.VarAumVal21 and row.VarAumVal21(False) end in the identical
        ' GetFieldLong call, because this getter hard-codes False and the overload forwards False
        ' unchanged. Only passing True asks GetFieldLong for something different.
        Return Me.GetFieldLong(Me(Me.dt760_004.VarAumVal21Column), Me.dt760_004.VarAumVal21Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.VarAumVal21Column), value, Me.dt760_004.VarAumVal21Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Being ReadOnly, this overload cannot be the target of an assignment, so
    ''' row.VarAumVal21(True) = 5 does not compile. Assign through row.VarAumVal21 instead.
    ''' </summary>
    Public ReadOnly Property VarAumVal21(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarAumVal21Column), Me.dt760_004.VarAumVal21Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Initial-balance amount, stored and read with the same GetFieldLong and SetField pattern as
    ''' the increase and decrease amounts around it.
    ''' </summary>
    Public Property EsistInizialiArt94() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.EsistInizialiArt94Column), Me.dt760_004.EsistInizialiArt94Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.EsistInizialiArt94Column), value, Me.dt760_004.EsistInizialiArt94Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Forwards the caller's flag unchanged, so the result for a given cell depends only on
    ''' bolNegative and on GetFieldLong.
    ''' </summary>
    Public ReadOnly Property EsistInizialiArt94(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.EsistInizialiArt94Column), Me.dt760_004.EsistInizialiArt94Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This total is a stored column of bridator own. Neither accessor sums EsistInizialiArt94, so
    ''' changing that field leaves this value as it was until something sets it explicitly.
    ''' </summary>
    Public Property TotEsistIniziali() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.TotEsistInizialiColumn), Me.dt760_004.TotEsistInizialiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.TotEsistInizialiColumn), value, Me.dt760_004.TotEsistInizialiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The overload reads the same stored total as the property above. It does not recompute
    ''' anything from EsistInizialiArt94, whatever flag is passed.
    ''' </summary>
    Public ReadOnly Property TotEsistIniziali(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.TotEsistInizialiColumn), Me.dt760_004.TotEsistInizialiColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The G2 and G4 deduction columns share an identical body apart from the column object. A
    ''' change to how Long columns are read has to be repeated in every getter, since each one calls
    ''' GetFieldLong directly.
    ''' </summary>
    Public Property DedForfRicaviG2() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.DedForfRicaviG2Column), Me.dt760_004.DedForfRicaviG2Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.DedForfRicaviG2Column), value, Me.dt760_004.DedForfRicaviG2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property DedForfRicaviG2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.DedForfRicaviG2Column), Me.dt760_004.DedForfRicaviG2Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Fourth deduction column in the pair with DedForfRicaviG2. Setting it changes only this cell,
    ''' leaving TotDedForfRicavi as last written.
    ''' </summary>
    Public Property DedForfRicaviG4() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.DedForfRicaviG4Column), Me.dt760_004.DedForfRicaviG4Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.DedForfRicaviG4Column), value, Me.dt760_004.DedForfRicaviG4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property DedForfRicaviG4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.DedForfRicaviG4Column), Me.dt760_004.DedForfRicaviG4Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Stored like TotEsistIniziali. DedForfRicaviG2 and DedForfRicaviG4 are not added up here, so
    ''' this total has to be written separately to stay consistent with them.
    ''' </summary>
    Public Property TotDedForfRicavi() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.TotDedForfRicaviColumn), Me.dt760_004.TotDedForfRicaviColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.TotDedForfRicaviColumn), value, Me.dt760_004.TotDedForfRicaviColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Reads the stored TotDedForfRicavi cell through GetFieldLong with the caller's flag. With
    ''' False it returns the same call result as the parameterless TotDedForfRicavi.
    ''' </summary>
    Public ReadOnly Property TotDedForfRicavi(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.TotDedForfRicaviColumn), Me.dt760_004.TotDedForfRicaviColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same layout as the increase codes. VarDimCod34 to VarDimCod38 are strings, each followed by
    ''' bridator Long value field, with no check here linking a code to bridator amount.
    ''' </summary>
    Public Property VarDimCod34() As String
      Get
        ' First of five decrease codes, numbered 34 to 38. Each is a string column read through
        ' GetFieldString, unlike the MaggAmmCod and MaggCanoniCod fields further down.
        Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod34Column), Me.dt760_004.VarDimCod34Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_004.VarDimCod34Column), value, Me.dt760_004.VarDimCod34Column.ColumnName)
      End Set
    End Property
    Public Property VarDimVal34() As Long
      Get
        ' Decrease amount paired with VarDimCod34. It is read like every other Long amount, so its
        ' sign handling is entirely up to GetFieldLong and the flag passed.
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal34Column), Me.dt760_004.VarDimVal34Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.VarDimVal34Column), value, Me.dt760_004.VarDimVal34Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarDimVal34(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal34Column), Me.dt760_004.VarDimVal34Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Decrease pair 35 repeats the 34 layout: one string code property and one Long amount with a
    ''' read-only bolNegative overload.
    ''' </summary>
    Public Property VarDimCod35() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod35Column), Me.dt760_004.VarDimCod35Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_004.VarDimCod35Column), value, Me.dt760_004.VarDimCod35Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Amount for code 35. Like the other amounts, it is stored exactly as assigned, with no link
    ''' to VarDimCod35 checked in this class.
    ''' </summary>
    Public Property VarDimVal35() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal35Column), Me.dt760_004.VarDimVal35Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.VarDimVal35Column), value, Me.dt760_004.VarDimVal35Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarDimVal35(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal35Column), Me.dt760_004.VarDimVal35Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Pair 36 shares its number with MaggAmmCod36 and MaggCanoniCod36, but those are separate
    ''' columns with their own column objects and are not updated by these accessors.
    ''' </summary>
    Public Property VarDimCod36() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod36Column), Me.dt760_004.VarDimCod36Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_004.VarDimCod36Column), value, Me.dt760_004.VarDimCod36Column.ColumnName)
      End Set
    End Property
    Public Property VarDimVal36() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal36Column), Me.dt760_004.VarDimVal36Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.VarDimVal36Column), value, Me.dt760_004.VarDimVal36Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarDimVal36(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal36Column), Me.dt760_004.VarDimVal36Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Pair 37 follows the same pattern. Its code is a string here, whereas MaggAmmCod37 further
    ''' down is a Long column.
    ''' </summary>
    Public Property VarDimCod37() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod37Column), Me.dt760_004.VarDimCod37Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_004.VarDimCod37Column), value, Me.dt760_004.VarDimCod37Column.ColumnName)
      End Set
    End Property
    Public Property VarDimVal37() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal37Column), Me.dt760_004.VarDimVal37Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.VarDimVal37Column), value, Me.dt760_004.VarDimVal37Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property VarDimVal37(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal37Column), Me.dt760_004.VarDimVal37Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Last decrease pair in this class. Its code, like the others, goes through GetFieldString and
    ''' SetField with its own column name.
    ''' </summary>
    Public Property VarDimCod38() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_004.VarDimCod38Column), Me.dt760_004.VarDimCod38Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(Me.dt760_004.VarDimCod38Column), value, Me.dt760_004.VarDimCod38Column.ColumnName)
      End Set
    End Property
    Public Property VarDimVal38() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal38Column), Me.dt760_004.VarDimVal38Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.VarDimVal38Column), value, Me.dt760_004.VarDimVal38Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Forwards bolNegative for the VarDimVal38 cell. As with the other overloads, reading with
    ''' False matches the plain property.
    ''' </summary>
    Public ReadOnly Property VarDimVal38(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.VarDimVal38Column), Me.dt760_004.VarDimVal38Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Despite Cod in bridator name, this field is typed Long. It is read and written through the same
    ''' long accessors as the amount fields, not the string accessors used by the VarAumCod and
    ''' VarDimCod columns.
    ''' </summary>
    Public Property MaggAmmCod36() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.MaggAmmCod36Column), Me.dt760_004.MaggAmmCod36Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' A Long goes to SetField here, so a string code cannot be assigned to this column through
        ' this property.
        Me.SetField(Me(Me.dt760_004.MaggAmmCod36Column), value, Me.dt760_004.MaggAmmCod36Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property MaggAmmCod36(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.MaggAmmCod36Column), Me.dt760_004.MaggAmmCod36Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Typed Long and read with bolNegative False by default. The overload below passes the
    ''' caller's flag through instead.
    ''' </summary>
    Public Property MaggCanoniCod36() As Long
      Get
        ' Reads the canoni column for 36 with bolNegative fixed to False, the same call shape as
        ' the MaggAmmCod36 getter but on its own column object.
        Return Me.GetFieldLong(Me(Me.dt760_004.MaggCanoniCod36Column), Me.dt760_004.MaggCanoniCod36Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dt760_004.MaggCanoniCod36Column), value, Me.dt760_004.MaggCanoniCod36Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property MaggCanoniCod36(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.MaggCanoniCod36Column), Me.dt760_004.MaggCanoniCod36Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same accessor pattern as MaggAmmCod36, applied to the column for 37. Reads use GetFieldLong
    ''' with False.
    ''' </summary>
    Public Property MaggAmmCod37() As Long
      Get
        Return Me.GetFieldLong(Me(Me.dt760_004.MaggAmmCod37Column), Me.dt760_004.MaggAmmCod37Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Writes the MaggAmmCod37 cell through SetField with the current value, the new Long and
        ' the column name, touching no other column in the row.
        Me.SetField(Me(Me.dt760_004.MaggAmmCod37Column), value, Me.dt760_004.MaggAmmCod37Column.ColumnName)
      End Set
    End Property

  End Class
End Class
