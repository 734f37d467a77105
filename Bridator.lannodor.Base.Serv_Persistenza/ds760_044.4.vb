' Exposes the columns of one table row as typed properties, each of which reads and writes the
' row's cell through typed helpers inherited from DataRowBase. Each helper is handed the column
' object and the column's name. String and Long columns pass their values straight through. The
' three Short columns accept only values from a fixed list; any other value shows a message box
' and leaves the cell unchanged. Each Long column also has a read-only overload that takes a
' Boolean and forwards it as a third argument to the same getter.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_044

  Inherits DataSetBase

#Region "dt_760_044 row"

  Partial Public Class _760_044Row
    Inherits DataRowBase

#Region "Colonne della tabella"

#Region "Colonne DataTable e DataSet già implementate nel DB_Accesslayer "

    'Colonne riportate pari pari dal DATAtable
    Public Property CausaEsclStudi() As Short
      Get
        ' The Short returned here comes from GetFieldShort, which receives the cell's raw value
        ' (read through the row's default indexer) together with the column's name.
        Return GetFieldShort(Me(dt760_044.CausaEsclStudiColumn), dt760_044.CausaEsclStudiColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' A value passes when bridator decimal text occurs inside this pipe-separated list of 0 through
        ' 15. For example, 7 gives "7" and passes, while 16 gives "16", which the list does not
        ' contain.
        If "0|1|2|3|4|5|6|7|8|9|10|11|12|13|14|15".Contains(Value.ToString) = False Then
          ' A refused value is reported only through this modal dialog, which shows the offending
          ' number. No exception is raised, so calling code gets no other signal that the
          ' assignment failed.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella 760_044", Value.ToString))
          ' Leaving here skips SetField, so the column keeps what it held before. For example,
          ' assigning 20 to a cell holding 3 leaves it at 3.
          Exit Property
        End If
        ' Only values that passed the list check above reach this write, so 0 to 15 are the only
        ' values this setter ever stores.
        SetField(Me(dt760_044.CausaEsclStudiColumn), Value, dt760_044.CausaEsclStudiColumn.ColumnName)
      End Set
    End Property

#End Region

#Region "Colonne DataTable e DataSet non ancora implementate nel DB_Accesslayer "

    ''' <summary>
    ''' String columns have no validation: any text, including an empty string, goes straight to
    ''' SetField.
    ''' </summary>
    Public Property IndAt() As String
      Get
        ' Same read pattern as the other columns: the raw cell comes from the indexer, then a
        ' typed helper gets it along with the column name.
        Return GetFieldString(Me(dt760_044.IndAtColumn), dt760_044.IndAtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_044.IndAtColumn), Value, dt760_044.IndAtColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The getter and setter both index the same column object, so this property reads the cell it
    ''' writes.
    ''' </summary>
    Public Property CodCom() As String
      Get
        Return GetFieldString(Me(dt760_044.CodComColumn), dt760_044.CodComColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_044.CodComColumn), Value, dt760_044.CodComColumn.ColumnName)
      End Set
    End Property

    Public Property ComAt() As String
      Get
        Return GetFieldString(Me(dt760_044.ComAtColumn), dt760_044.ComAtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_044.ComAtColumn), Value, dt760_044.ComAtColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Any length or content is forwarded unchanged; whatever limits the column has are left to
    ''' SetField and the table.
    ''' </summary>
    Public Property CapAt() As String
      Get
        Return GetFieldString(Me(dt760_044.CapAtColumn), dt760_044.CapAtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_044.CapAtColumn), Value, dt760_044.CapAtColumn.ColumnName)
      End Set
    End Property

    Public Property ProAt() As String
      Get
        Return GetFieldString(Me(dt760_044.ProAtColumn), dt760_044.ProAtColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_044.ProAtColumn), Value, dt760_044.ProAtColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Long columns come in pairs: this read-write form and a read-only overload with the same name
    ''' that takes a Boolean. Any Long value goes to SetField unchecked, including zero and
    ''' negatives.
    ''' </summary>
    Public Property MaggIVATot() As Long
      Get
        Return GetFieldlong(Me(dt760_044.MaggIVATotColumn), dt760_044.MaggIVATotColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.MaggIVATotColumn), Value, dt760_044.MaggIVATotColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload differs only by forwarding bolNegative to GetFieldlong as an extra argument.
    ''' Because it has no setter, writes to the column go through the parameterless form above.
    ''' </summary>
    Public ReadOnly Property MaggIVATot(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.MaggIVATotColumn), dt760_044.MaggIVATotColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Follows the same pair layout as MaggIVATot, but against its own column, so the two totals
    ''' are stored independently.
    ''' </summary>
    Public Property MaggIVAPar() As Long
      Get
        Return GetFieldlong(Me(dt760_044.MaggIVAParColumn), dt760_044.MaggIVAParColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.MaggIVAParColumn), Value, dt760_044.MaggIVAParColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Callers that pass the Boolean flag reach this overload; calling without arguments picks the
    ''' read-write property instead.
    ''' </summary>
    Public ReadOnly Property MaggIVAPar(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.MaggIVAParColumn), dt760_044.MaggIVAParColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Unlike the flag columns, this setter does no range check, so any Long is written.
    ''' </summary>
    Public Property RicaviAggio() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicaviAggioColumn), dt760_044.RicaviAggioColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicaviAggioColumn), Value, dt760_044.RicaviAggioColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicaviAggio(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicaviAggioColumn), dt760_044.RicaviAggioColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' A Short flag column whose setter restricts input, unlike the plain Long and String columns
    ''' around it.
    ''' </summary>
    Public Property RicArt85_FlagDed() As Short
      Get
        Return GetFieldShort(Me(dt760_044.RicArt85_FlagDedColumn), dt760_044.RicArt85_FlagDedColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' The allowed values are 0, 1 and 2, checked as text inside "0|1|2". For example, 2
        ' becomes "2" and is stored, while 3 becomes "3", which the string lacks, so it is
        ' refused. A negative value such as -1 becomes "-1" and is refused too.
        If "0|1|2".Contains(Value.ToString) = False Then
          ' The message names this column so the user can tell which combo received the refused
          ' value.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RicArt85_FlagDed della tabella 760_044", Value.ToString))
          ' As with CausaEsclStudi, exiting here keeps the earlier flag value in the row.
          Exit Property
        End If
        SetField(Me(dt760_044.RicArt85_FlagDedColumn), Value, dt760_044.RicArt85_FlagDedColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Plain Long column: SetField receives the value with no relation enforced to
    ''' RicArt85_FlagDed, even though both share the RicArt85 prefix.
    ''' </summary>
    Public Property RicArt85_c1() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicArt85_c1Column), dt760_044.RicArt85_c1Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicArt85_c1Column), Value, dt760_044.RicArt85_c1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The flag only changes the arguments passed to GetFieldlong; the same cell is read either
    ''' way.
    ''' </summary>
    Public ReadOnly Property RicArt85_c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicArt85_c1Column), dt760_044.RicArt85_c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Written independently of the other RicArt85 columns; nothing here keeps their values
    ''' consistent with one another.
    ''' </summary>
    Public Property RicArt85_DedForf() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicArt85_DedForfColumn), dt760_044.RicArt85_DedForfColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicArt85_DedForfColumn), Value, dt760_044.RicArt85_DedForfColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicArt85_DedForf(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicArt85_DedForfColumn), dt760_044.RicArt85_DedForfColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same read-write plus read-only pairing as every other Long column in this row.
    ''' </summary>
    Public Property RicAttSin_Forf() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicAttSin_ForfColumn), dt760_044.RicAttSin_ForfColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicAttSin_ForfColumn), Value, dt760_044.RicAttSin_ForfColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicAttSin_Forf(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicAttSin_ForfColumn), dt760_044.RicAttSin_ForfColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' No check ties this column to RicAttSin_Forf; each setter writes only its own cell.
    ''' </summary>
    Public Property RicAltreAtt_Forf() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicAltreAtt_ForfColumn), dt760_044.RicAltreAtt_ForfColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicAltreAtt_ForfColumn), Value, dt760_044.RicAltreAtt_ForfColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicAltreAtt_Forf(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicAltreAtt_ForfColumn), dt760_044.RicAltreAtt_ForfColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The setter does not validate the value, so zero or a negative number is stored as given.
    ''' </summary>
    Public Property RicFontiRinno_Forf() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicFontiRinno_ForfColumn), dt760_044.RicFontiRinno_ForfColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicFontiRinno_ForfColumn), Value, dt760_044.RicFontiRinno_ForfColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicFontiRinno_Forf(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicFontiRinno_ForfColumn), dt760_044.RicFontiRinno_ForfColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Read and write go through the same column object, so the cell read here is the cell the
    ''' setter writes.
    ''' </summary>
    Public Property RicEno_Oleo() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicEno_OleoColumn), dt760_044.RicEno_OleoColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicEno_OleoColumn), Value, dt760_044.RicEno_OleoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicEno_Oleo(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicEno_OleoColumn), dt760_044.RicEno_OleoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Paired with RicArt85_c1 by name only; the code does not compute either column from the
    ''' other.
    ''' </summary>
    Public Property RicArt85_c2() As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicArt85_c2Column), dt760_044.RicArt85_c2Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.RicArt85_c2Column), Value, dt760_044.RicArt85_c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property RicArt85_c2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.RicArt85_c2Column), dt760_044.RicArt85_c2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' A plain Long pair like the columns above, with no range or sign check on write.
    ''' </summary>
    Public Property AltriRicavi() As Long
      Get
        Return GetFieldlong(Me(dt760_044.AltriRicaviColumn), dt760_044.AltriRicaviColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.AltriRicaviColumn), Value, dt760_044.AltriRicaviColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriRicavi(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.AltriRicaviColumn), dt760_044.AltriRicaviColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Any Long value is accepted and written unchanged through SetField.
    ''' </summary>
    Public Property PlusvCessPartecip() As Long
      Get
        Return GetFieldlong(Me(dt760_044.PlusvCessPartecipColumn), dt760_044.PlusvCessPartecipColumn.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.PlusvCessPartecipColumn), Value, dt760_044.PlusvCessPartecipColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property PlusvCessPartecip(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.PlusvCessPartecipColumn), dt760_044.PlusvCessPartecipColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pairing again; the Boolean overload below reads this same cell.
    ''' </summary>
    Public Property AltriRicArt85c1() As Long
      Get
        Return GetFieldlong(Me(dt760_044.AltriRicArt85c1Column), dt760_044.AltriRicArt85c1Column.ColumnName)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_044.AltriRicArt85c1Column), Value, dt760_044.AltriRicArt85c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AltriRicArt85c1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_044.AltriRicArt85c1Column), dt760_044.AltriRicArt85c1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This follows the same 0, 1, 2 rule as RicArt85_FlagDed, but it is checked and reported on
    ''' bridator own, under bridator own column name.
    ''' </summary>
    Public Property RicArt145_FlagDed() As Short
      Get
        ' Read through GetFieldShort like the other flag columns, so the value returned is the
        ' Short stored by the guarded setter.
        Return GetFieldShort(Me(dt760_044.RicArt145_FlagDedColumn), dt760_044.RicArt145_FlagDedColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        If "0|1|2".Contains(Value.ToString) = False Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RicArt145_FlagDed della tabella 760_044", Value.ToString))
          Exit Property
        End If
        ' Only 0, 1 and 2 reach this write; any other value ended the setter at the Exit Property
        ' above.
        SetField(Me(dt760_044.RicArt145_FlagDedColumn), Value, dt760_044.RicArt145_FlagDedColumn.ColumnName)
      End Set
    End Property

#End Region

#End Region
  End Class

#End Region


End Class
