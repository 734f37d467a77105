' Typed accessors for one row of the 760_088 table in the dsAnagrafica760 dataset, as a nested
' partial row class. Each getter reads the cell through the row's default indexer and passes that
' value and the column name to GetFieldString or GetFieldShort. Each setter passes the current
' cell value, the new value and the column name to SetField. The properties share no state beyond
' the row's own cells, and only ConsideraVersato checks a value before it is written.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsAnagrafica760
  Inherits DataSetBase

  Partial Public Class _760_088Row
    Inherits DataRowBase


    ''' <summary>
    ''' Each accessor passes both the column object and bridator ColumnName to the base helpers. The name
    ''' is read from the table at run time, so renaming a column in the table needs no edit here.
    ''' </summary>
    Public Property ChkLst_ImpCaFiUnNec() As String
      Get
        ' Me(column) goes through the DataRow default indexer, so the helper gets the raw stored
        ' Object (DBNull.Value for an empty cell), not a typed value; any conversion to String
        ' happens inside GetFieldString.
        Return GetFieldString(Me(dt760_088.ChkLst_ImpCaFiUnNecColumn), dt760_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The first argument is the value currently in the cell, read before the write, so
        ' SetField sees the old value, the new value and the column name together; the setter
        ' itself never assigns to the row directly.
        SetField(Me(dt760_088.ChkLst_ImpCaFiUnNecColumn), value, dt760_088.ChkLst_ImpCaFiUnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like every String property here, the setter hands the value to SetField unchanged: no
    ''' trimming, length or format check is done in this class.
    ''' </summary>
    Public Property ImpCasFiscEseguito() As String
      Get
        Return GetFieldString(Me(dt760_088.ImpCasFiscEseguitoColumn), dt760_088.ImpCasFiscEseguitoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.ImpCasFiscEseguitoColumn), value, dt760_088.ImpCasFiscEseguitoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatPresDich and DatPresDich_IRAP are separate columns with identical accessors, so setting
    ''' one never updates the other; a caller that wants both filled must set each.
    ''' </summary>
    Public Property DatPresDich() As String
      Get
        Return GetFieldString(Me(dt760_088.DatPresDichColumn), dt760_088.DatPresDichColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.DatPresDichColumn), value, dt760_088.DatPresDichColumn.ColumnName)
      End Set
    End Property

    Public Property DatPresDich_IRAP() As String
      Get
        Return GetFieldString(Me(dt760_088.DatPresDich_IRAPColumn), dt760_088.DatPresDich_IRAPColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.DatPresDich_IRAPColumn), value, dt760_088.DatPresDich_IRAPColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is the first of fifteen Short status properties (NF, NX, NR, NE, NC, CC, CN, CK, CS,
    ''' MF, MX, MR, ME, MC and INTCORR). Unlike ConsideraVersato, their setters do no range check,
    ''' so any Short from -32768 to 32767 is passed to SetField.
    ''' </summary>
    Public Property StatoMessaggiNF() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiNFColumn), dt760_088.StatoMessaggiNFColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiNFColumn), value, dt760_088.StatoMessaggiNFColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiNX() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiNXColumn), dt760_088.StatoMessaggiNXColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiNXColumn), value, dt760_088.StatoMessaggiNXColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiNR() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiNRColumn), dt760_088.StatoMessaggiNRColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiNRColumn), value, dt760_088.StatoMessaggiNRColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiNE() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiNEColumn), dt760_088.StatoMessaggiNEColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiNEColumn), value, dt760_088.StatoMessaggiNEColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiNC() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiNCColumn), dt760_088.StatoMessaggiNCColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiNCColumn), value, dt760_088.StatoMessaggiNCColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiCC() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiCCColumn), dt760_088.StatoMessaggiCCColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiCCColumn), value, dt760_088.StatoMessaggiCCColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiCN() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiCNColumn), dt760_088.StatoMessaggiCNColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiCNColumn), value, dt760_088.StatoMessaggiCNColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiCK() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiCKColumn), dt760_088.StatoMessaggiCKColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiCKColumn), value, dt760_088.StatoMessaggiCKColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiCS() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiCSColumn), dt760_088.StatoMessaggiCSColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiCSColumn), value, dt760_088.StatoMessaggiCSColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiMF() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiMFColumn), dt760_088.StatoMessaggiMFColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiMFColumn), value, dt760_088.StatoMessaggiMFColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiMX() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiMXColumn), dt760_088.StatoMessaggiMXColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiMXColumn), value, dt760_088.StatoMessaggiMXColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiMR() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiMRColumn), dt760_088.StatoMessaggiMRColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiMRColumn), value, dt760_088.StatoMessaggiMRColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiME() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiMEColumn), dt760_088.StatoMessaggiMEColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiMEColumn), value, dt760_088.StatoMessaggiMEColumn.ColumnName)
      End Set
    End Property

    Public Property StatoMessaggiMC() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiMCColumn), dt760_088.StatoMessaggiMCColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiMCColumn), value, dt760_088.StatoMessaggiMCColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' INTCORR follows the same Short pattern as the other StatoMessaggi properties. It is separate
    ''' from the four String columns below, so changing those does not change this status.
    ''' </summary>
    Public Property StatoMessaggiINTCORR() As Short
      Get
        Return GetFieldShort(Me(dt760_088.StatoMessaggiINTCORRColumn), dt760_088.StatoMessaggiINTCORRColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.StatoMessaggiINTCORRColumn), value, dt760_088.StatoMessaggiINTCORRColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The S_ and E_ pairs for CompIntCorr and RichIntCorr are four independent String columns. No
    ''' accessor here keeps them consistent with one another or with StatoMessaggiINTCORR.
    ''' </summary>
    Public Property S_CompIntCorr() As String
      Get
        Return GetFieldString(Me(dt760_088.S_CompIntCorrColumn), dt760_088.S_CompIntCorrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.S_CompIntCorrColumn), value, dt760_088.S_CompIntCorrColumn.ColumnName)
      End Set
    End Property

    Public Property S_RichIntCorr() As String
      Get
        Return GetFieldString(Me(dt760_088.S_RichIntCorrColumn), dt760_088.S_RichIntCorrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.S_RichIntCorrColumn), value, dt760_088.S_RichIntCorrColumn.ColumnName)
      End Set
    End Property

    Public Property E_CompIntCorr() As String
      Get
        Return GetFieldString(Me(dt760_088.E_CompIntCorrColumn), dt760_088.E_CompIntCorrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.E_CompIntCorrColumn), value, dt760_088.E_CompIntCorrColumn.ColumnName)
      End Set
    End Property

    Public Property E_RichIntCorr() As String
      Get
        Return GetFieldString(Me(dt760_088.E_RichIntCorrColumn), dt760_088.E_RichIntCorrColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.E_RichIntCorrColumn), value, dt760_088.E_RichIntCorrColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The getter does not validate, so a value outside 0 and 1 that reached the column by another
    ''' route is returned as stored.
    ''' </summary>
    Public Property ConsideraVersato() As Short
      Get
        Return GetFieldShort(Me(dt760_088.ConsideraVersatoColumn), dt760_088.ConsideraVersatoColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        ' The test is a substring search on the text of the Short, and that text never contains
        ' "|", so only 0 and 1 pass. For example, 1 gives "1", which is found in "0|1", while 2
        ' gives "2" and -1 gives "-1", neither of which is found, so both are rejected.
        If Not "0|1".Contains(value.ToString) Then
          ' A rejected value shows a message box and returns without storing anything and without
          ' raising an exception, so the column keeps bridator previous value. Callers that must know
          ' whether the value was stored have to check it first or read it back. Changing the
          ' allowed values means editing both the "0|1" list and this message text.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella 760_088", value.ToString))
        Else
          ' Only this branch writes, using the same SetField call as the unchecked properties, so
          ' an accepted value goes through the same path as any other column.
          SetField(Me(dt760_088.ConsideraVersatoColumn), value, dt760_088.ConsideraVersatoColumn.ColumnName)
        End If
      End Set
    End Property

    ''' <summary>
    ''' DataAcc and DataAcc_IRAP, like the DatPresDich pair, are String columns with no format check
    ''' here. Any date handling depends on the text callers put in and on what GetFieldString
    ''' returns.
    ''' </summary>
    Public Property DataAcc() As String
      Get
        Return GetFieldString(Me(dt760_088.DataAccColumn), dt760_088.DataAccColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.DataAccColumn), value, dt760_088.DataAccColumn.ColumnName)
      End Set
    End Property

    Public Property DataAcc_IRAP() As String
      Get
        Return GetFieldString(Me(dt760_088.DataAcc_IRAPColumn), dt760_088.DataAcc_IRAPColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.DataAcc_IRAPColumn), value, dt760_088.DataAcc_IRAPColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' EsoneroVistoConf is a String column and FlagEsoneroVistoConf below is a separate Short
    ''' column. Neither setter touches the other, so keeping the text and the flag in step is left
    ''' to the caller.
    ''' </summary>
    Public Property EsoneroVistoConf() As String
      Get
        Return GetFieldString(Me(dt760_088.EsoneroVistoConfColumn), dt760_088.EsoneroVistoConfColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_088.EsoneroVistoConfColumn), value, dt760_088.EsoneroVistoConfColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is the last accessor and follows the unchecked Short pattern. It has no "0|1" guard
    ''' even though it is named as a flag, so values other than 0 and 1 are stored if SetField
    ''' accepts them.
    ''' </summary>
    Public Property FlagEsoneroVistoConf() As Short
      Get
        Return GetFieldShort(Me(dt760_088.FlagEsoneroVistoConfColumn), dt760_088.FlagEsoneroVistoConfColumn.ColumnName)
      End Get
      Set(ByVal value As Short)
        SetField(Me(dt760_088.FlagEsoneroVistoConfColumn), value, dt760_088.FlagEsoneroVistoConfColumn.ColumnName)
      End Set
    End Property


  End Class


End Class
