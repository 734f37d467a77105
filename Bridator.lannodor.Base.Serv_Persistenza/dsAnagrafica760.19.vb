Partial Public Class dsAnagrafica760
  Inherits Framework.Base.Serv_DefBase.DataSetBase

#Region "760_088 Output Centro Servizi"

  Partial Public Class _760_088Row
    Inherits Framework.Base.Serv_DefBase.DataRowBase




    ''' <summary>
    ''' BarAttest reads and writes one column of the 760_088 table. The column object from dt760_088
    ''' does two jobs here: it indexes this row, and it supplies the name handed to the base helper.
    ''' Any new property built on this pattern must change both references together, or it will read
    ''' one column while reporting another's name.
    ''' </summary>
    Public Property BarAttest() As String
      Get
        ' The conversion to String is left to GetFieldString from the DataRowBase base class. This
        ' getter only picks the column and passes the raw item typed as Object, with the column
        ' name alongside.
        Return GetFieldString(Of Object)(Me(dt760_088.BarAttestColumn), dt760_088.BarAttestColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Only Presenta and Presenta_CNM check their values. Every string setter, this one
        ' included, passes any text through as given, empty text too.
        SetField(Of String)(Me(dt760_088.BarAttestColumn), value, dt760_088.BarAttestColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' This is a separate column from BarAttest. Writing either one leaves the other untouched, and
    ''' no code here keeps them consistent.
    ''' </summary>
    Public Property BarAttestIRAP() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.BarAttestIRAPColumn), dt760_088.BarAttestIRAPColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The IRAP barcode text is stored exactly as given, with no length or character check in
        ' this setter.
        SetField(Of String)(Me(dt760_088.BarAttestIRAPColumn), value, dt760_088.BarAttestIRAPColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' InvioAvviso, InvioAltreCom, RicezAvviso and RicezAltreCom are four independent text columns.
    ''' No property here checks one against another, so any combination of values can be stored.
    ''' </summary>
    Public Property InvioAvviso() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.InvioAvvisoColumn), dt760_088.InvioAvvisoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' SetField receives the cell, the new value and the column name. Whether the row is marked
        ' as changed is decided by the base class, not here.
        SetField(Of String)(Me(dt760_088.InvioAvvisoColumn), value, dt760_088.InvioAvvisoColumn.ColumnName)
      End Set
    End Property


    Public Property InvioAltreCom() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.InvioAltreComColumn), dt760_088.InvioAltreComColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.InvioAltreComColumn), value, dt760_088.InvioAltreComColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' The getter returns whatever text the column holds, including text written by means other
    ''' than this setter.
    ''' </summary>
    Public Property RicezAvviso() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.RicezAvvisoColumn), dt760_088.RicezAvvisoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.RicezAvvisoColumn), value, dt760_088.RicezAvvisoColumn.ColumnName)
      End Set
    End Property


    Public Property RicezAltreCom() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.RicezAltreComColumn), dt760_088.RicezAltreComColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.RicezAltreComColumn), value, dt760_088.RicezAltreComColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' VistoConf is kept as text like the flags above. Nothing restricts it to a fixed set of
    ''' codes, unlike Presenta.
    ''' </summary>
    Public Property VistoConf() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.VistoConfColumn), dt760_088.VistoConfColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.VistoConfColumn), value, dt760_088.VistoConfColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' CerTrib and ScritCont follow the same read and write pattern, each on its own column.
    ''' </summary>
    Public Property CerTrib() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.CerTribColumn), dt760_088.CerTribColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.CerTribColumn), value, dt760_088.CerTribColumn.ColumnName)
      End Set
    End Property


    Public Property ScritCont() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.ScritContColumn), dt760_088.ScritContColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.ScritContColumn), value, dt760_088.ScritContColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Presenta is the only numeric column without the _CNM suffix. It is read with GetFieldShort
    ''' rather than GetFieldString, so callers get an Int16 and not text.
    ''' </summary>
    Public Property Presenta() As Int16
      Get
        ' The getter applies no 0 to 4 check. A value placed in the column another way, for
        ' example when the row is filled from storage, is returned unfiltered.
        Return GetFieldShort(Of Object)(Me(dt760_088.PresentaColumn), dt760_088.PresentaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' This is a substring test on the decimal text. An Int16 prints only digits and perhaps a
        ' minus sign, never "|", so only 0 through 4 can match. Values such as 10, 12 or -1 are
        ' rejected.
        If Not "0|1|2|3|4".Contains(value.ToString) Then
          ' A rejected value only raises a modal message box. No exception is thrown, the stored
          ' value stays as it was, and the caller gets no signal that the assignment was dropped.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Presenta della tabella 760_088", value.ToString))
        Else
          ' This line runs only for 0 to 4, so this property never writes any other code into the
          ' column.
          SetField(Of Int16)(Me(dt760_088.PresentaColumn), value, dt760_088.PresentaColumn.ColumnName)
        End If
      End Set
    End Property


    ''' <summary>
    ''' The delivery date is kept as text. The setter stores whatever string it receives, with no
    ''' date parsing or format check.
    ''' </summary>
    Public Property DatConsegna() As String
      Get
        ' The value comes back exactly as stored. Any date parsing is left to the caller.
        Return GetFieldString(Of Object)(Me(dt760_088.DatConsegnaColumn), dt760_088.DatConsegnaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.DatConsegnaColumn), value, dt760_088.DatConsegnaColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' The two protocol numbers are independent text columns. Neither setter checks format, and
    ''' neither requires the values to differ.
    ''' </summary>
    Public Property NumProtTel1() As String
      Get
        ' The first protocol number is read from its own column. It is unrelated to NumProtTel2
        ' and to NumProtTel1_CNM.
        Return GetFieldString(Of Object)(Me(dt760_088.NumProtTel1Column), dt760_088.NumProtTel1Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.NumProtTel1Column), value, dt760_088.NumProtTel1Column.ColumnName)
      End Set
    End Property


    Public Property NumProtTel2() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.NumProtTel2Column), dt760_088.NumProtTel2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.NumProtTel2Column), value, dt760_088.NumProtTel2Column.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' DicErrRedditi and DicErrStudi are separate text columns. Setting one never clears or changes
    ''' the other.
    ''' </summary>
    Public Property DicErrRedditi() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.DicErrRedditiColumn), dt760_088.DicErrRedditiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.DicErrRedditiColumn), value, dt760_088.DicErrRedditiColumn.ColumnName)
      End Set
    End Property


    Public Property DicErrStudi() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.DicErrStudiColumn), dt760_088.DicErrStudiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.DicErrStudiColumn), value, dt760_088.DicErrStudiColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Annotazioni is free text. This property sets no length limit, so any limit comes from the
    ''' column definition or the storage behind it.
    ''' </summary>
    Public Property Annotazioni() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.AnnotazioniColumn), dt760_088.AnnotazioniColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.AnnotazioniColumn), value, dt760_088.AnnotazioniColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' AssStudiRFComp and AssStudiRGComp are independent text columns with the same pass-through
    ''' setter.
    ''' </summary>
    Public Property AssStudiRFComp() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.AssStudiRFCompColumn), dt760_088.AssStudiRFCompColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.AssStudiRFCompColumn), value, dt760_088.AssStudiRFCompColumn.ColumnName)
      End Set
    End Property


    Public Property AssStudiRGComp() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.AssStudiRGCompColumn), dt760_088.AssStudiRGCompColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.AssStudiRGCompColumn), value, dt760_088.AssStudiRGCompColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Although the name suggests a yes/no value, the property is a String. Values such as "S", "1"
    ''' or "true" are all stored as given, so readers must agree on the form among themselves.
    ''' </summary>
    Public Property PresenzaSuperBonus() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.PresenzaSuperBonusColumn), dt760_088.PresenzaSuperBonusColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.PresenzaSuperBonusColumn), value, dt760_088.PresenzaSuperBonusColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Each _CNM property mirrors the unsuffixed property of the same name but uses bridator own column.
    ''' Setting one never changes bridator counterpart.
    ''' </summary>
    Public Property InvioAvviso_CNM() As String
      Get
        ' This reads the _CNM column through its own column object in dt760_088, so the two
        ' InvioAvviso properties can hold different values in the same row.
        Return GetFieldString(Of Object)(Me(dt760_088.InvioAvviso_CNMColumn), dt760_088.InvioAvviso_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.InvioAvviso_CNMColumn), value, dt760_088.InvioAvviso_CNMColumn.ColumnName)
      End Set
    End Property


    Public Property RicezAvviso_CNM() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.RicezAvviso_CNMColumn), dt760_088.RicezAvviso_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.RicezAvviso_CNMColumn), value, dt760_088.RicezAvviso_CNMColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' InvioAltreCom_CNM and RicezAltreCom_CNM pass text through unchecked, just like their
    ''' unsuffixed counterparts.
    ''' </summary>
    Public Property InvioAltreCom_CNM() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.InvioAltreCom_CNMColumn), dt760_088.InvioAltreCom_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.InvioAltreCom_CNMColumn), value, dt760_088.InvioAltreCom_CNMColumn.ColumnName)
      End Set
    End Property


    Public Property RicezAltreCom_CNM() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.RicezAltreCom_CNMColumn), dt760_088.RicezAltreCom_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.RicezAltreCom_CNMColumn), value, dt760_088.RicezAltreCom_CNMColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' VistoConf_CNM is text with no allowed set, the same as VistoConf.
    ''' </summary>
    Public Property VistoConf_CNM() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.VistoConf_CNMColumn), dt760_088.VistoConf_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.VistoConf_CNMColumn), value, dt760_088.VistoConf_CNMColumn.ColumnName)
      End Set
    End Property


    ''' <summary>
    ''' Presenta_CNM is the second numeric column. Like Presenta, it is read as Int16 through
    ''' GetFieldShort.
    ''' </summary>
    Public Property Presenta_CNM() As Int16
      Get
        ' The 0 to 4 rule is not applied when reading, so a stored value outside that range is
        ' returned as is.
        Return GetFieldShort(Of Object)(Me(dt760_088.Presenta_CNMColumn), dt760_088.Presenta_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' This uses the same allowed set and substring test as Presenta. Keep the two lists in
        ' step if the combo codes change.
        If Not "0|1|2|3|4".Contains(value.ToString) Then
          ' As with Presenta, a rejected value shows a message and leaves the column unchanged.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Presenta_CNM della tabella 760_088", value.ToString))
        Else
          ' Worked case: with value 2, the text "2" is found inside "0|1|2|3|4" and this write
          ' runs. With value 5, the text "5" is not found, so the message box appears and the
          ' column keeps its old value.
          SetField(Of Int16)(Me(dt760_088.Presenta_CNMColumn), value, dt760_088.Presenta_CNMColumn.ColumnName)
        End If
      End Set
    End Property


    ''' <summary>
    ''' Like DatConsegna, this is plain text with no date check.
    ''' </summary>
    Public Property DatConsegna_CNM() As String
      Get
        ' The delivery date for the _CNM set is stored in its own text column, separate from
        ' DatConsegna.
        Return GetFieldString(Of Object)(Me(dt760_088.DatConsegna_CNMColumn), dt760_088.DatConsegna_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.DatConsegna_CNMColumn), value, dt760_088.DatConsegna_CNMColumn.ColumnName)
      End Set
    End Property


    Public Property NumProtTel1_CNM() As String
      Get
        ' NumProtTel1_CNM and NumProtTel2_CNM each map to their own column. Writing either never
        ' touches NumProtTel1 or NumProtTel2.
        Return GetFieldString(Of Object)(Me(dt760_088.NumProtTel1_CNMColumn), dt760_088.NumProtTel1_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Of String)(Me(dt760_088.NumProtTel1_CNMColumn), value, dt760_088.NumProtTel1_CNMColumn.ColumnName)
      End Set
    End Property


    Public Property NumProtTel2_CNM() As String
      Get
        Return GetFieldString(Of Object)(Me(dt760_088.NumProtTel2_CNMColumn), dt760_088.NumProtTel2_CNMColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' This is the last property of the row class. Every text setter in it follows the same
        ' pattern: it writes through SetField(Of String) with the cell, the value and the column
        ' name, and adds no checks of its own.
        SetField(Of String)(Me(dt760_088.NumProtTel2_CNMColumn), value, dt760_088.NumProtTel2_CNMColumn.ColumnName)
      End Set
    End Property


  End Class

#End Region

End Class
