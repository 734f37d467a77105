Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_225

  Inherits DataSetBase

  Partial Public Class _760_225Row
    Inherits DataRowBase

    Public Property NX22_Cons_Abruzzo As Int64
      Get
        ' The column object and the ColumnName passed here must name the same column. When adding
        ' or copying an accessor, change both, or the value read and the name handed to the helper
        ' will disagree. The same pairing holds in every getter and setter in this class.
        Return GetFieldlong(Me(dt760_225.NX22_Cons_AbruzzoColumn), dt760_225.NX22_Cons_AbruzzoColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        ' The Int64 is handed to SetField together with the column name. Any conversion, null
        ' handling or checking is left to that helper.
        SetField(Me(dt760_225.NX22_Cons_AbruzzoColumn), value, dt760_225.NX22_Cons_AbruzzoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' VB picks this overload by bridator argument, so NX22_Cons_Abruzzo and NX22_Cons_Abruzzo(False)
    ''' make the same call to GetFieldlong. Since it is ReadOnly, there is no write that takes
    ''' bolNegative; writes go only through the parameterless setter.
    ''' </summary>
    Public ReadOnly Property NX22_Cons_Abruzzo(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX22_Cons_AbruzzoColumn), dt760_225.NX22_Cons_AbruzzoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property NX22_Cons As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX22_ConsColumn), dt760_225.NX22_ConsColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        ' The setter does not check the sign or range of NX22_Cons, so any Int64, including a
        ' negative one, reaches SetField exactly as the caller gave it.
        SetField(Me(dt760_225.NX22_ConsColumn), value, dt760_225.NX22_ConsColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' A call with no argument binds to the read-write NX22_Cons above, while NX22_Cons(True) binds
    ''' to this overload; assigning through NX22_Cons(True) does not compile.
    ''' </summary>
    Public ReadOnly Property NX22_Cons(bolNegative As Boolean) As Int64
      Get
        ' Both NX22_Cons overloads read the same NX22_ConsColumn cell, so NX22_Cons and
        ' NX22_Cons(False) produce identical calls; only a True flag can make the two results
        ' differ.
        Return GetFieldlong(Me(dt760_225.NX22_ConsColumn), dt760_225.NX22_ConsColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Section totals are stored columns like the line amounts. Nothing in this class recomputes
    ''' SezIV_Tot or any other total when a line amount is set, so each total keeps whatever was
    ''' last written to it.
    ''' </summary>
    Public Property SezIV_Tot As Int64
      Get
        ' This getter hard-codes False, so a caller that needs the result for a True flag must use
        ' the SezIV_Tot(bolNegative) overload below.
        Return GetFieldlong(Me(dt760_225.SezIV_TotColumn), dt760_225.SezIV_TotColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.SezIV_TotColumn), value, dt760_225.SezIV_TotColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The value of bolNegative is passed straight to GetFieldlong. This overload adds no logic, so
    ''' any effect of the flag on the returned total is decided inside that helper.
    ''' </summary>
    Public ReadOnly Property SezIV_Tot(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezIV_TotColumn), dt760_225.SezIV_TotColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Both arguments come from the single NX28Column object: the indexer argument and ColumnName.
    ''' Renaming the column in the table therefore keeps them in step without editing this accessor.
    ''' </summary>
    Public Property NX28 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX28Column), dt760_225.NX28Column.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX28Column), value, dt760_225.NX28Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX28(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX28Column), dt760_225.NX28Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX29_DaGN, NX29_DaGC and NX29 are three independent columns, each with its own read-write
    ''' property and its own flagged overload.
    ''' </summary>
    Public Property NX29_DaGN As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX29_DaGNColumn), dt760_225.NX29_DaGNColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX29_DaGNColumn), value, dt760_225.NX29_DaGNColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX29_DaGN(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX29_DaGNColumn), dt760_225.NX29_DaGNColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property NX29_DaGC As Int64
      Get
        ' Reading NX29_DaGC touches only its own cell; it does not consult NX29_DaGN or NX29.
        Return GetFieldlong(Me(dt760_225.NX29_DaGCColumn), dt760_225.NX29_DaGCColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX29_DaGCColumn), value, dt760_225.NX29_DaGCColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX29_DaGC(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX29_DaGCColumn), dt760_225.NX29_DaGCColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX29 is stored, not derived. For example, setting NX29_DaGN = 100 and NX29_DaGC = 50 leaves
    ''' NX29 at whatever was last written to it, because no accessor here adds the two together.
    ''' </summary>
    Public Property NX29 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX29Column), dt760_225.NX29Column.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX29Column), value, dt760_225.NX29Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX29(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX29Column), dt760_225.NX29Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SezV_Tot is written only through its own setter. Assigning NX28 or any NX29 amount does not
    ''' reach this column.
    ''' </summary>
    Public Property SezV_Tot As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezV_TotColumn), dt760_225.SezV_TotColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.SezV_TotColumn), value, dt760_225.SezV_TotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SezV_Tot(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezV_TotColumn), dt760_225.SezV_TotColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX35 uses the same pair of property and flagged overload as the other amounts, bound to
    ''' NX35Column for both the cell read and the name.
    ''' </summary>
    Public Property NX35 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX35Column), dt760_225.NX35Column.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX35Column), value, dt760_225.NX35Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX35(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX35Column), dt760_225.NX35Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SezVI_Tot is independent of NX35, so both must be set by the caller if they are meant to
    ''' agree.
    ''' </summary>
    Public Property SezVI_Tot As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezVI_TotColumn), dt760_225.SezVI_TotColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.SezVI_TotColumn), value, dt760_225.SezVI_TotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SezVI_Tot(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezVI_TotColumn), dt760_225.SezVI_TotColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX41_DaRX and NX41 are separate cells. Writing 1500 to NX41_DaRX leaves NX41 unchanged,
    ''' since neither accessor reads or writes the other column.
    ''' </summary>
    Public Property NX41_DaRX As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX41_DaRXColumn), dt760_225.NX41_DaRXColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX41_DaRXColumn), value, dt760_225.NX41_DaRXColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX41_DaRX(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX41_DaRXColumn), dt760_225.NX41_DaRXColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property NX41 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX41Column), dt760_225.NX41Column.ColumnName, False)
      End Get
      Set(value As Int64)
        ' Like the other setters, this one forwards the Int64 along with NX41Column's name. The
        ' column object supplies both, so they cannot drift apart here.
        SetField(Me(dt760_225.NX41Column), value, dt760_225.NX41Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX41(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX41Column), dt760_225.NX41Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SezVII_Tot holds the last value written to SezVII_TotColumn; it is not recomputed from
    ''' NX41_DaRX or NX41.
    ''' </summary>
    Public Property SezVII_Tot As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezVII_TotColumn), dt760_225.SezVII_TotColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.SezVII_TotColumn), value, dt760_225.SezVII_TotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SezVII_Tot(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezVII_TotColumn), dt760_225.SezVII_TotColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX47 is read and written only through NX47Column; no other property in this class touches
    ''' that column.
    ''' </summary>
    Public Property NX47 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX47Column), dt760_225.NX47Column.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX47Column), value, dt760_225.NX47Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX47(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX47Column), dt760_225.NX47Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX48_DaRX, like NX41_DaRX, is its own column. It is never copied into NX48 by these
    ''' accessors.
    ''' </summary>
    Public Property NX48_DaRX As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX48_DaRXColumn), dt760_225.NX48_DaRXColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX48_DaRXColumn), value, dt760_225.NX48_DaRXColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX48_DaRX(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX48_DaRXColumn), dt760_225.NX48_DaRXColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX48 keeps its own stored value. A change to NX48_DaRX is not reflected here unless the
    ''' caller also sets NX48.
    ''' </summary>
    Public Property NX48 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX48Column), dt760_225.NX48Column.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX48Column), value, dt760_225.NX48Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX48(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX48Column), dt760_225.NX48Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SezVIII_Tot follows the same stored-total rule as the other section totals: its setter
    ''' writes exactly the value given and checks nothing against NX47, NX48_DaRX or NX48.
    ''' </summary>
    Public Property SezVIII_Tot As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezVIII_TotColumn), dt760_225.SezVIII_TotColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.SezVIII_TotColumn), value, dt760_225.SezVIII_TotColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property SezVIII_Tot(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.SezVIII_TotColumn), dt760_225.SezVIII_TotColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX54 reads and writes NX54Column with the same False default in its getter as every other
    ''' parameterless accessor in this class.
    ''' </summary>
    Public Property NX54 As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX54Column), dt760_225.NX54Column.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX54Column), value, dt760_225.NX54Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property NX54(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX54Column), dt760_225.NX54Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' NX55Saldo is a stored column like the totals. Its getter returns the cell through
    ''' GetFieldlong and computes no balance from NX54 or any other amount.
    ''' </summary>
    Public Property NX55Saldo As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX55SaldoColumn), dt760_225.NX55SaldoColumn.ColumnName, False)
      End Get
      Set(value As Int64)
        SetField(Me(dt760_225.NX55SaldoColumn), value, dt760_225.NX55SaldoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The last flagged overload matches the others: it forwards bolNegative unchanged and has no
    ''' setter. Writes to NX55Saldo go only through the parameterless property above.
    ''' </summary>
    Public ReadOnly Property NX55Saldo(bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(dt760_225.NX55SaldoColumn), dt760_225.NX55SaldoColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
