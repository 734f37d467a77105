' Typed access to one row of the 760_063 table, where each property is tied to a single column.
' Reads go through GetFieldShort, GetFieldlong or GetFieldString, and writes go through SetField.
' Each call passes the row's current cell value, read through the default indexer, together with
' that column's name. Long columns come in pairs: a read-write property whose getter passes False
' as the third argument, and a read-only overload taking bolNegative that forwards the caller's
' flag. Both members of a pair read the same cell. S410Codice is the only setter that checks its
' input before writing; all the others hand the value straight to SetField.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_063
  Inherits DataSetBase
  Partial Public Class _760_063Row
    Inherits DataRowBase

    '
    '     Progressivo della curva.
    '
    Public Property NumRighiProg() As Short
      Get
        ' The raw cell from the default indexer goes with the column name to GetFieldShort, which
        ' turns it into a Short; every Short column below follows the same pattern.
        Return Me.GetFieldShort(Me(Me.dt760_063.NumRighiProgColumn), Me.dt760_063.NumRighiProgColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' SetField receives the current cell value, the new Value and the column name; this setter
        ' adds no checks of its own.
        Me.SetField(Me(Me.dt760_063.NumRighiProgColumn), Value, Me.dt760_063.NumRighiProgColumn.ColumnName)
      End Set
    End Property

    '
    '     Progressivo su 1 riga dell'ultima modifica dei dati
    '     di previdenza complementare
    '
    Public Property NumRighi1Ult() As Short
      Get
        ' NumRighi1UltUnica below reads a different column, so the two counters are stored
        ' independently and can hold different values.
        Return Me.GetFieldShort(Me(Me.dt760_063.NumRighi1UltColumn), Me.dt760_063.NumRighi1UltColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_063.NumRighi1UltColumn), Value, Me.dt760_063.NumRighi1UltColumn.ColumnName)
      End Set
    End Property

    '
    '     Progressivo su 1 riga relativo all'ultima modifica
    '     dei dati di previdenza complementare
    '
    Public Property NumRighi1UltUnica() As Short
      Get
        ' Same read pattern as NumRighi1Ult, pointed at the NumRighi1UltUnica column.
        Return Me.GetFieldShort(Me(Me.dt760_063.NumRighi1UltUnicaColumn), Me.dt760_063.NumRighi1UltUnicaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_063.NumRighi1UltUnicaColumn), Value, Me.dt760_063.NumRighi1UltUnicaColumn.ColumnName)
      End Set
    End Property

    '
    '     Totale deduzione riguardante start-up
    '
    Public Property TotAmmDedStartUp() As Long
      Get
        ' Passing False as the third argument makes this getter return exactly what
        ' TotAmmDedStartUp(False) would; the flag's effect lives in GetFieldlong.
        Return Me.GetFieldlong(Me(Me.dt760_063.TotAmmDedStartUpColumn), Me.dt760_063.TotAmmDedStartUpColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.TotAmmDedStartUpColumn), Value, Me.dt760_063.TotAmmDedStartUpColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is an overload told apart by its Boolean parameter: TotAmmDedStartUp with no argument
    ''' is the assignable property, while TotAmmDedStartUp(True) or (False) lands here and cannot be
    ''' assigned.
    ''' </summary>
    Public ReadOnly Property TotAmmDedStartUp(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.TotAmmDedStartUpColumn), Me.dt760_063.TotAmmDedStartUpColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Totale deduzione riguardante previdenza pregressa e
    '     versamenti inoptati
    '
    Public Property TotAmmDedPMInn() As Long
      Get
        ' Fixed False flag, matching the no-argument getters of every other Long column in this
        ' row.
        Return Me.GetFieldlong(Me(Me.dt760_063.TotAmmDedPMInnColumn), Me.dt760_063.TotAmmDedPMInnColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.TotAmmDedPMInnColumn), Value, Me.dt760_063.TotAmmDedPMInnColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Forwards bolNegative unchanged, so TotAmmDedPMInn(False) and the plain getter read the cell
    ''' the same way.
    ''' </summary>
    Public ReadOnly Property TotAmmDedPMInn(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.TotAmmDedPMInnColumn), Me.dt760_063.TotAmmDedPMInnColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Codice del reddito
    '
    Public Property S410Codice() As Short
      Get
        ' The getter applies no range check; a value written by some path other than this
        ' property's setter comes back as stored.
        Return Me.GetFieldShort(Me(Me.dt760_063.S410CodiceColumn), Me.dt760_063.S410CodiceColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Allowed codes are 0, 9, 10, 11, 12 and 14, compared as text after Value.ToString. For
        ' example, 13 becomes "13", matches no entry and is rejected, while 10 becomes "10" and is
        ' written.
        If Not "0|9|10|11|12|14".Split("|"c).Contains(Value.ToString) Then
          ' A rejected value shows a modal message box and the setter returns normally. No
          ' exception reaches the caller and the previous cell value stays, so code that must know
          ' the outcome has to read S410Codice back.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna S410Codice della tabella 760_063", Value.ToString))
        Else
          ' This write is reached only for the six accepted codes.
          Me.SetField(Me(Me.dt760_063.S410CodiceColumn), Value, Me.dt760_063.S410CodiceColumn.ColumnName)
        End If
      End Set
    End Property

    '
    '     Importo del reddito.
    '
    Public Property S410Importo() As Long
      Get
        ' Same read pattern as the other Long columns, with the flag fixed to False.
        Return Me.GetFieldlong(Me(Me.dt760_063.S410ImportoColumn), Me.dt760_063.S410ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S410ImportoColumn), Value, Me.dt760_063.S410ImportoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Flag-taking overload over the same S410Importo cell.
    ''' </summary>
    Public ReadOnly Property S410Importo(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S410ImportoColumn), Me.dt760_063.S410ImportoColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Ritenute IRPEF
    '
    Public Property S411c1() As Long
      Get
        ' The S411c1, S411c2 and S411c3 columns are read and written independently; nothing here
        ' relates one to another or to S410Importo.
        Return Me.GetFieldlong(Me(Me.dt760_063.S411c1Column), Me.dt760_063.S411c1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S411c1Column), Value, Me.dt760_063.S411c1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S411c1(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S411c1Column), Me.dt760_063.S411c1Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Addizionale regionale
    '
    Public Property S411c2() As Long
      Get
        ' Plain getter with the flag fixed to False.
        Return Me.GetFieldlong(Me(Me.dt760_063.S411c2Column), Me.dt760_063.S411c2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S411c2Column), Value, Me.dt760_063.S411c2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S411c2(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S411c2Column), Me.dt760_063.S411c2Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Addizionale comunale.
    '
    Public Property S411c3() As Long
      Get
        ' Plain getter with the flag fixed to False.
        Return Me.GetFieldlong(Me(Me.dt760_063.S411c3Column), Me.dt760_063.S411c3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S411c3Column), Value, Me.dt760_063.S411c3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S411c3(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S411c3Column), Me.dt760_063.S411c3Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Importo oneri deducibili. L'importo vale sempre zero in
    '     quanto tale sezione dichiarativa è stata soppressa.
    '
    Public Property S420TotDetraibile() As Long
      Get
        ' The description says this amount is always zero, but neither getter nor setter enforces
        ' it; any Long given to the setter is forwarded to SetField.
        Return Me.GetFieldlong(Me(Me.dt760_063.S420TotDetraibileColumn), Me.dt760_063.S420TotDetraibileColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S420TotDetraibileColumn), Value, Me.dt760_063.S420TotDetraibileColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S420TotDetraibile(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S420TotDetraibileColumn), Me.dt760_063.S420TotDetraibileColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Importo oneri risparmio energetico
    '
    Public Property S421TotDetraibile() As Long
      Get
        ' Reads the S421TotDetraibile column, separate from S420TotDetraibile and S422.
        Return Me.GetFieldlong(Me(Me.dt760_063.S421TotDetraibileColumn), Me.dt760_063.S421TotDetraibileColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S421TotDetraibileColumn), Value, Me.dt760_063.S421TotDetraibileColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S421TotDetraibile(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S421TotDetraibileColumn), Me.dt760_063.S421TotDetraibileColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Progressivo modulo contenente i dati delle spese per
    '     risparmio energetico
    '
    Public Property NumModRS420() As Short
      Get
        ' The progressive module number is kept as a Short through GetFieldShort, like the other
        ' NumMod columns.
        Return Me.GetFieldShort(Me(Me.dt760_063.NumModRS420Column), Me.dt760_063.NumModRS420Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_063.NumModRS420Column), Value, Me.dt760_063.NumModRS420Column.ColumnName)
      End Set
    End Property

    '
    '     Progressivo modulo contenente i dati del credito per
    '     risparmio energetico
    '
    Public Property NumModRS421() As Short
      Get
        ' A column distinct from NumModRS420, so the spending and credit module numbers are set
        ' separately.
        Return Me.GetFieldShort(Me(Me.dt760_063.NumModRS421Column), Me.dt760_063.NumModRS421Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_063.NumModRS421Column), Value, Me.dt760_063.NumModRS421Column.ColumnName)
      End Set
    End Property

    '
    '     Importo oneri deducibili
    '
    Public Property S422() As Long
      Get
        ' S422 has bridator own column, separate from S420TotDetraibile, even though both describe
        ' deductible charges.
        Return Me.GetFieldlong(Me(Me.dt760_063.S422Column), Me.dt760_063.S422Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Written independently of S420TotDetraibile; setting one leaves the other untouched.
        Me.SetField(Me(Me.dt760_063.S422Column), Value, Me.dt760_063.S422Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S422(ByVal bolNegative As Boolean) As Long
      Get
        ' Flag-taking read of the same S422 cell as the plain getter.
        Return Me.GetFieldlong(Me(Me.dt760_063.S422Column), Me.dt760_063.S422Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Progressivo modulo contenente i dati delle spese per
    '     l'acquisto o la costruzione dell'abitazione principale
    '
    Public Property NumModImpSost() As Short
      Get
        ' Short read of the module number for principal-home purchase or construction expenses.
        Return Me.GetFieldShort(Me(Me.dt760_063.NumModImpSostColumn), Me.dt760_063.NumModImpSostColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_063.NumModImpSostColumn), Value, Me.dt760_063.NumModImpSostColumn.ColumnName)
      End Set
    End Property

    '
    '     Interessi passivi
    '
    Public Property S462() As Long
      Get
        ' Plain getter with the flag fixed to False.
        Return Me.GetFieldlong(Me(Me.dt760_063.S462Column), Me.dt760_063.S462Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S462Column), Value, Me.dt760_063.S462Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S462(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S462Column), Me.dt760_063.S462Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Importo oneri deducibili riferiti al calcolo dell'IVA
    '
    Public Property S462Trust() As Long
      Get
        ' S462Trust has its own column; updates to S462 do not reach it.
        Return Me.GetFieldlong(Me(Me.dt760_063.S462TrustColumn), Me.dt760_063.S462TrustColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S462TrustColumn), Value, Me.dt760_063.S462TrustColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S462Trust(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S462TrustColumn), Me.dt760_063.S462TrustColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Importo Restituzione (Rxx)
    '
    Public Property S470Res() As Long
      Get
        ' S470Res and S470 read different columns, so the two refund amounts are stored side by
        ' side.
        Return Me.GetFieldlong(Me(Me.dt760_063.S470ResColumn), Me.dt760_063.S470ResColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S470ResColumn), Value, Me.dt760_063.S470ResColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S470Res(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S470ResColumn), Me.dt760_063.S470ResColumn.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Importo Restituzione (421)
    '
    Public Property S470() As Long
      Get
        ' Plain getter with the flag fixed to False for the S470 column.
        Return Me.GetFieldlong(Me(Me.dt760_063.S470Column), Me.dt760_063.S470Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S470Column), Value, Me.dt760_063.S470Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S470(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S470Column), Me.dt760_063.S470Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     A Detrazione Fam. cari (480)
    '
    Public Property S480() As Long
      Get
        ' Plain getter with the flag fixed to False for the S480 column.
        Return Me.GetFieldlong(Me(Me.dt760_063.S480Column), Me.dt760_063.S480Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_063.S480Column), Value, Me.dt760_063.S480Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S480(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_063.S480Column), Me.dt760_063.S480Column.ColumnName, bolNegative)
      End Get
    End Property


    '
    '     Codice misure Modulo ISEE
    '
    '     Il campo va valorizzato inserendo un codice composto da 12 codici numerici di
    '     5 cifre, separati da un trattino (es: "12345-23456-11222-78981-12123-23455-
    '     12345-23456-11222- 78981-12123-23455"). I campi non utilizzati dovranno essere
    '     trasmessi come zeri (es: "00000-00000-00000-00000-00000-00000-00000-00000-
    '     00000-00000-00000-00000").
    '     In caso di valorizzazione errata o mancata comunicazione della presenza di una
    '     disabilità è prevista la gestione di un apposito avviso di irregolarità.
    '
    Public Property S490() As String
      Get
        ' GetFieldString returns the text as held by the row; no splitting into the dash-separated
        ' groups happens on read.
        Return Me.GetFieldString(Me(Me.dt760_063.S490Column), Me.dt760_063.S490Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The string is forwarded unchanged, so the twelve five-digit groups described above are
        ' not checked here, and any length or shape reaches SetField.
        Me.SetField(Me(Me.dt760_063.S490Column), Value, Me.dt760_063.S490Column.ColumnName)
      End Set
    End Property

  End Class

End Class
