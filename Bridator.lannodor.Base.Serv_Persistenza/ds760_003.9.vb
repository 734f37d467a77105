' Gives a typed data row named-property access to a set of Int64 amount columns of the dt760_003
' table, grouped by region. Every getter reads the row's current cell through the DataRow indexer,
' keyed by the column object from dt760_003. It passes that value and the column's name to the
' base row's GetFieldlong. Every setter passes the current cell, the new value and the column name
' to the base row's SetField. The parts and totals share no state beyond the row's own cells, so
' nothing here orders calls or keeps totals equal to their parts.
Partial Public Class ds760_003
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_003Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "Addebiti per estinzione"

    ''' <summary>
    ''' Each amount comes as a pair: this read-write property and a read-only overload taking
    ''' bolNegative. VB picks the overload by bridator arguments, so MinusvNeg reads through here and
    ''' MinusvNeg(True) reads through the one below. Writes only ever go through the parameterless
    ''' form.
    ''' </summary>
    Public Overloads Property MinusvNeg() As Int64
      Get
        ' The column object is fetched from dt760_003 on each access rather than cached in the
        ' row, and its ColumnName is sent alongside the cell value. The fixed False makes a plain
        ' MinusvNeg read the same as MinusvNeg(False).
        Return GetFieldlong(Me(Me.dt760_003.MinusvNegColumn), Me.dt760_003.MinusvNegColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' Only the MinusvNeg cell is handed to SetField here, and no other column of the row is
        ' written by this setter. The Int64 value goes through unchanged; any conversion or change
        ' tracking belongs to the base class.
        SetField(Me(Me.dt760_003.MinusvNegColumn), value, Me.dt760_003.MinusvNegColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This form is ReadOnly and differs from the property above only by forwarding the caller's
    ''' bolNegative in place of False. A caller that wants to store a value must use MinusvNeg
    ''' without arguments.
    ''' </summary>
    Public Overloads ReadOnly Property MinusvNeg(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.MinusvNegColumn), Me.dt760_003.MinusvNegColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AltreMinusv follows the same getter, setter and overload pattern as MinusvNeg, bound to
    ''' AltreMinusvColumn instead.
    ''' </summary>
    Public Overloads Property AltreMinusv() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AltreMinusvColumn), Me.dt760_003.AltreMinusvColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' The new value is written only to the AltreMinusv cell.
        SetField(Me(Me.dt760_003.AltreMinusvColumn), value, Me.dt760_003.AltreMinusvColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AltreMinusv(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AltreMinusvColumn), Me.dt760_003.AltreMinusvColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The total is stored in bridator own column. None of these accessors add MinusvNeg and
    ''' AltreMinusv into it or refresh it when either part is set, so the parts and the total can
    ''' differ unless the caller keeps them in step.
    ''' </summary>
    Public Overloads Property MinusvTOT() As Int64
      Get
        ' The getter returns the stored MinusvTOT cell as it is, not a sum. For example, after
        ' MinusvNeg = 100 and AltreMinusv = 50, this still returns whatever was last written to
        ' MinusvTOT.
        Return GetFieldlong(Me(Me.dt760_003.MinusvTOTColumn), Me.dt760_003.MinusvTOTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.MinusvTOTColumn), value, Me.dt760_003.MinusvTOTColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Same read as the parameterless MinusvTOT, except that the caller's bolNegative reaches
    ''' GetFieldlong.
    ''' </summary>
    Public Overloads ReadOnly Property MinusvTOT(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.MinusvTOTColumn), Me.dt760_003.MinusvTOTColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region ' Addebiti per estinzione

#Region "Minusvalenze per redditi esenti"

    ''' <summary>
    ''' MinusvEsenti is the only amount in its region, and the row has no total property paired with
    ''' it.
    ''' </summary>
    Public Overloads Property MinusvEsenti() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.MinusvEsentiColumn), Me.dt760_003.MinusvEsentiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' Writes only the MinusvEsenti cell through SetField.
        SetField(Me(Me.dt760_003.MinusvEsentiColumn), value, Me.dt760_003.MinusvEsentiColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property MinusvEsenti(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.MinusvEsentiColumn), Me.dt760_003.MinusvEsentiColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region ' Minusvalenze per redditi esenti

#Region "Ammortamenti non dedotti nei periodi precedenti"

    ''' <summary>
    ''' AmmNoDedBeniMat is the first of the five amounts listed under AmmNoDedTOT. Each of the five
    ''' uses its own column and the same accessor pair.
    ''' </summary>
    Public Overloads Property AmmNoDedBeniMat() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDedBeniMatColumn), Me.dt760_003.AmmNoDedBeniMatColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' Changing this amount leaves the other four parts and AmmNoDedTOT untouched.
        SetField(Me(Me.dt760_003.AmmNoDedBeniMatColumn), value, Me.dt760_003.AmmNoDedBeniMatColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmNoDedBeniMat(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDedBeniMatColumn), Me.dt760_003.AmmNoDedBeniMatColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AmmNoDedBeniNoMat is bound to AmmNoDedBeniNoMatColumn and follows the same read and write
    ''' path as AmmNoDedBeniMat.
    ''' </summary>
    Public Overloads Property AmmNoDedBeniNoMat() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDedBeniNoMatColumn), Me.dt760_003.AmmNoDedBeniNoMatColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.AmmNoDedBeniNoMatColumn), value, Me.dt760_003.AmmNoDedBeniNoMatColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmNoDedBeniNoMat(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDedBeniNoMatColumn), Me.dt760_003.AmmNoDedBeniNoMatColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AmmNoDed102bis uses its own column, and the overload below is its only way to pass a
    ''' bolNegative other than False.
    ''' </summary>
    Public Overloads Property AmmNoDed102bis() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDed102bisColumn), Me.dt760_003.AmmNoDed102bisColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.AmmNoDed102bisColumn), value, Me.dt760_003.AmmNoDed102bisColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmNoDed102bis(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDed102bisColumn), Me.dt760_003.AmmNoDed102bisColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AmmNoDed_c1 is read and written only through AmmNoDed_c1Column.
    ''' </summary>
    Public Overloads Property AmmNoDed_c1() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDed_c1Column), Me.dt760_003.AmmNoDed_c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.AmmNoDed_c1Column), value, Me.dt760_003.AmmNoDed_c1Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmNoDed_c1(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDed_c1Column), Me.dt760_003.AmmNoDed_c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AmmNoDed104 is the last of the five parts listed under AmmNoDedTOT.
    ''' </summary>
    Public Overloads Property AmmNoDed104() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDed104Column), Me.dt760_003.AmmNoDed104Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.AmmNoDed104Column), value, Me.dt760_003.AmmNoDed104Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmNoDed104(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDed104Column), Me.dt760_003.AmmNoDed104Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Like MinusvTOT, this total has bridator own column. Setting AmmNoDedBeniMat, AmmNoDedBeniNoMat,
    ''' AmmNoDed102bis, AmmNoDed_c1 or AmmNoDed104 through these accessors leaves it unchanged.
    ''' </summary>
    Public Overloads Property AmmNoDedTOT() As Int64
      Get
        ' AmmNoDedTOT is read straight from its cell. For example, after setting the five parts to
        ' 10, 20, 30, 40 and 50, this returns whatever was last stored, not 150, unless the caller
        ' also wrote 150 here.
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDedTOTColumn), Me.dt760_003.AmmNoDedTOTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' Storing the total does not push values back into the parts.
        SetField(Me(Me.dt760_003.AmmNoDedTOTColumn), value, Me.dt760_003.AmmNoDedTOTColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AmmNoDedTOT(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AmmNoDedTOTColumn), Me.dt760_003.AmmNoDedTOTColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region ' Ammortamenti non dedotti nei periodi precedenti

#Region "Variazioni in aumento per ex/ sistemi previdenziali"

    ''' <summary>
    ''' VariazExArt_c1, VariazExArt_c2 and VariazExArt_c3 each have their own column, and
    ''' VariazExArt_TOT is a fourth, separate column.
    ''' </summary>
    Public Overloads Property VariazExArt_c1() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_c1Column), Me.dt760_003.VariazExArt_c1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.VariazExArt_c1Column), value, Me.dt760_003.VariazExArt_c1Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VariazExArt_c1(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_c1Column), Me.dt760_003.VariazExArt_c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' VariazExArt_c2 follows the same pattern as VariazExArt_c1, bound to VariazExArt_c2Column.
    ''' </summary>
    Public Overloads Property VariazExArt_c2() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_c2Column), Me.dt760_003.VariazExArt_c2Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.VariazExArt_c2Column), value, Me.dt760_003.VariazExArt_c2Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VariazExArt_c2(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_c2Column), Me.dt760_003.VariazExArt_c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' VariazExArt_c3 is the last part of this group.
    ''' </summary>
    Public Overloads Property VariazExArt_c3() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_c3Column), Me.dt760_003.VariazExArt_c3Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.VariazExArt_c3Column), value, Me.dt760_003.VariazExArt_c3Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VariazExArt_c3(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_c3Column), Me.dt760_003.VariazExArt_c3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Stored on bridator own. Writing VariazExArt_c1, VariazExArt_c2 or VariazExArt_c3 here does not
    ''' recompute it.
    ''' </summary>
    Public Overloads Property VariazExArt_TOT() As Int64
      Get
        ' Returns the stored VariazExArt_TOT cell, so a caller comparing it with VariazExArt_c1 +
        ' VariazExArt_c2 + VariazExArt_c3 may find a difference after the parts are edited.
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_TOTColumn), Me.dt760_003.VariazExArt_TOTColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.VariazExArt_TOTColumn), value, Me.dt760_003.VariazExArt_TOTColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property VariazExArt_TOT(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.VariazExArt_TOTColumn), Me.dt760_003.VariazExArt_TOTColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region ' Variazioni in aumento per ex/ sistemi previdenziali

#Region "Altre spese in sistemi sostitutivi"

    ''' <summary>
    ''' This region holds four amounts, AltreSpSost, SpesePiuEs, CostiInd and AltreSpese, and unlike
    ''' the groups above it has no TOT property in this row.
    ''' </summary>
    Public Overloads Property AltreSpSost() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AltreSpSostColumn), Me.dt760_003.AltreSpSostColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.AltreSpSostColumn), value, Me.dt760_003.AltreSpSostColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AltreSpSost(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AltreSpSostColumn), Me.dt760_003.AltreSpSostColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' SpesePiuEs is read and written only through SpesePiuEsColumn.
    ''' </summary>
    Public Overloads Property SpesePiuEs() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.SpesePiuEsColumn), Me.dt760_003.SpesePiuEsColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.SpesePiuEsColumn), value, Me.dt760_003.SpesePiuEsColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property SpesePiuEs(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.SpesePiuEsColumn), Me.dt760_003.SpesePiuEsColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' CostiInd has the same getter, setter and read-only overload pattern, bound to
    ''' CostiIndColumn.
    ''' </summary>
    Public Overloads Property CostiInd() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.CostiIndColumn), Me.dt760_003.CostiIndColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.CostiIndColumn), value, Me.dt760_003.CostiIndColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property CostiInd(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.CostiIndColumn), Me.dt760_003.CostiIndColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AltreSpese is the last amount of this region.
    ''' </summary>
    Public Overloads Property AltreSpese() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AltreSpeseColumn), Me.dt760_003.AltreSpeseColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dt760_003.AltreSpeseColumn), value, Me.dt760_003.AltreSpeseColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AltreSpese(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.AltreSpeseColumn), Me.dt760_003.AltreSpeseColumn.ColumnName, bolNegative)
      End Get
    End Property

#End Region ' Altre spese in sistemi sostitutivi

    ''' <summary>
    ''' SpeRappInded has no SpeRappInded(bolNegative) overload, so through this row it is read only
    ''' with False passed to GetFieldlong.
    ''' </summary>
    Public Overloads Property SpeRappInded() As Int64
      Get
        Return GetFieldlong(Me(Me.dt760_003.SpeRappIndedColumn), Me.dt760_003.SpeRappIndedColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' Writes only the SpeRappInded cell, through the same SetField call pattern as every other
        ' setter here.
        SetField(Me(Me.dt760_003.SpeRappIndedColumn), value, Me.dt760_003.SpeRappIndedColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
