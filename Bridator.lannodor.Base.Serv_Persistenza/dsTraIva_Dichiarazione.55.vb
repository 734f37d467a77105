' Gives the _IVA_088 row one string property per checklist column, with each topic split into Yes,
' No and UnNec columns. Every getter reads its column's value through the row indexer and passes
' it, with the column's name, to GetFieldString. Every setter passes the current value, the new
' value and the same name to SetField. The properties hold no state of their own. The row's column
' storage, reached through the dtIVA_088 column objects, is all they share, and they need no call
' order among themselves.
Partial Public Class dsTraIva_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _IVA_088Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The column name given to the helpers comes from the same column object used for the indexer,
    ''' so renaming the column in the table definition keeps the two in step. Passing a literal
    ''' string instead would let them drift apart.
    ''' </summary>
    Public Property ChkLst_ISAUnNec() As String
      Get
        ' Reads also go through a base helper, with the column value and bridator name. Any null or
        ' conversion handling therefore comes from that shared helper, not from this property.
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ISAUnNecColumn), dtIVA_088.ChkLst_ISAUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Me(column) is evaluated before SetField runs, so the helper gets the value as it stood
        ' before the assignment. On a row already deleted, that read throws before any write is
        ' attempted.
        Me.SetField(Me(dtIVA_088.ChkLst_ISAUnNecColumn), value, dtIVA_088.ChkLst_ISAUnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Each checklist topic is stored as three separate string columns: Yes, No and UnNec. A setter
    ''' writes only bridator own column, so nothing in this class keeps the three consistent. A caller
    ''' that wants one answer to stand must clear the other two itself.
    ''' </summary>
    Public Property ChkLst_FattYes() As String
      Get
        ' The indexer reads the row's default version, so during an edit begun with BeginEdit the
        ' getter returns the proposed value rather than the last accepted one.
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_FattYesColumn), dtIVA_088.ChkLst_FattYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' For example, if FattNo already holds a non-empty value and a caller then sets FattYes to
        ' a non-empty string, both columns now hold values, because this setter writes only the
        ' FattYes column.
        Me.SetField(Me(dtIVA_088.ChkLst_FattYesColumn), value, dtIVA_088.ChkLst_FattYesColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Each property names its column object four times: twice as the indexer argument and twice
    ''' for ColumnName. A copied property must change all four, or its getter and setter will
    ''' address different columns.
    ''' </summary>
    Public Property ChkLst_FattNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_FattNoColumn), dtIVA_088.ChkLst_FattNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_FattNoColumn), value, dtIVA_088.ChkLst_FattNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_FattUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_FattUnNecColumn), dtIVA_088.ChkLst_FattUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_FattUnNecColumn), value, dtIVA_088.ChkLst_FattUnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' A property's name and the column it reaches are tied only by this code. ChkLst_AnomYes
    ''' pointing at AnomNoColumn would still compile and would silently swap the two answers.
    ''' </summary>
    Public Property ChkLst_AnomYes() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AnomYesColumn), dtIVA_088.ChkLst_AnomYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AnomYesColumn), value, dtIVA_088.ChkLst_AnomYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AnomNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AnomNoColumn), dtIVA_088.ChkLst_AnomNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AnomNoColumn), value, dtIVA_088.ChkLst_AnomNoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' UnNec is its own column rather than the absence of Yes and No. A topic with all three
    ''' columns empty is therefore a different state from one marked UnNec, and readers must test
    ''' the UnNec column directly.
    ''' </summary>
    Public Property ChkLst_AnomUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AnomUnNecColumn), dtIVA_088.ChkLst_AnomUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AnomUnNecColumn), value, dtIVA_088.ChkLst_AnomUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ContSepYes() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ContSepYesColumn), dtIVA_088.ChkLst_ContSepYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_ContSepYesColumn), value, dtIVA_088.ChkLst_ContSepYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ContSepNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ContSepNoColumn), dtIVA_088.ChkLst_ContSepNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_ContSepNoColumn), value, dtIVA_088.ChkLst_ContSepNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ContSepUnNec() As String
      Get
        ' A Nothing assigned to this property reaches SetField unchanged. The properties do no
        ' trimming or validation, so any rule for null or empty strings on write lives in that
        ' helper.
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ContSepUnNecColumn), dtIVA_088.ChkLst_ContSepUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_ContSepUnNecColumn), value, dtIVA_088.ChkLst_ContSepUnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' To learn which answer a topic holds, a caller must read all three of its properties. None of
    ''' these getters reports which of the three is filled.
    ''' </summary>
    Public Property ChkLst_ViaggiYes() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ViaggiYesColumn), dtIVA_088.ChkLst_ViaggiYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_ViaggiYesColumn), value, dtIVA_088.ChkLst_ViaggiYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ViaggiNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ViaggiNoColumn), dtIVA_088.ChkLst_ViaggiNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_ViaggiNoColumn), value, dtIVA_088.ChkLst_ViaggiNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ViaggiUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_ViaggiUnNecColumn), dtIVA_088.ChkLst_ViaggiUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_ViaggiUnNecColumn), value, dtIVA_088.ChkLst_ViaggiUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_BeniUsYes() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_BeniUsYesColumn), dtIVA_088.ChkLst_BeniUsYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' The setters never look at sibling columns, so BeniUsYes, BeniUsNo and BeniUsUnNec can
        ' all be filled at once. Code consuming the row has to decide which one wins rather than
        ' expect the row to refuse the combination.
        Me.SetField(Me(dtIVA_088.ChkLst_BeniUsYesColumn), value, dtIVA_088.ChkLst_BeniUsYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_BeniUsNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_BeniUsNoColumn), dtIVA_088.ChkLst_BeniUsNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_BeniUsNoColumn), value, dtIVA_088.ChkLst_BeniUsNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_BeniUsUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_BeniUsUnNecColumn), dtIVA_088.ChkLst_BeniUsUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_BeniUsUnNecColumn), value, dtIVA_088.ChkLst_BeniUsUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_OpEseYes() As String
      Get
        ' The value is fetched before the helper is called, so the column name passed alongside it
        ' is for the helper's own use, not for the lookup.
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_OpEseYesColumn), dtIVA_088.ChkLst_OpEseYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_OpEseYesColumn), value, dtIVA_088.ChkLst_OpEseYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_OpEseNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_OpEseNoColumn), dtIVA_088.ChkLst_OpEseNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_OpEseNoColumn), value, dtIVA_088.ChkLst_OpEseNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_OpEseUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_OpEseUnNecColumn), dtIVA_088.ChkLst_OpEseUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_OpEseUnNecColumn), value, dtIVA_088.ChkLst_OpEseUnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' AttAgr and AssAgr are two different topics, each with bridator own Yes/No/UnNec trio. The
    ''' prefixes differ by one letter, so check them when editing either group.
    ''' </summary>
    Public Property ChkLst_AttAgrYes() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AttAgrYesColumn), dtIVA_088.ChkLst_AttAgrYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Writing an AttAgr column leaves every AssAgr column untouched. The two trios share no
        ' column, so clearing one never affects the other.
        Me.SetField(Me(dtIVA_088.ChkLst_AttAgrYesColumn), value, dtIVA_088.ChkLst_AttAgrYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AttAgrNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AttAgrNoColumn), dtIVA_088.ChkLst_AttAgrNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AttAgrNoColumn), value, dtIVA_088.ChkLst_AttAgrNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AttAgrUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AttAgrUnNecColumn), dtIVA_088.ChkLst_AttAgrUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AttAgrUnNecColumn), value, dtIVA_088.ChkLst_AttAgrUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AssAgrYes() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AssAgrYesColumn), dtIVA_088.ChkLst_AssAgrYesColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AssAgrYesColumn), value, dtIVA_088.ChkLst_AssAgrYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AssAgrNo() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AssAgrNoColumn), dtIVA_088.ChkLst_AssAgrNoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_088.ChkLst_AssAgrNoColumn), value, dtIVA_088.ChkLst_AssAgrNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AssAgrUnNec() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_088.ChkLst_AssAgrUnNecColumn), dtIVA_088.ChkLst_AssAgrUnNecColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' A further topic added to this row class needs three properties of this same shape, each
        ' bound to its own matching column object on dtIVA_088 in both the getter and the setter.
        Me.SetField(Me(dtIVA_088.ChkLst_AssAgrUnNecColumn), value, dtIVA_088.ChkLst_AssAgrUnNecColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
