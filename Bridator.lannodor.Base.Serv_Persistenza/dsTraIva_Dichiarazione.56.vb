' Extends the typed row of table IVA_088 with string properties, each bound to one column of the
' owning table reached through dtIVA_088. Every getter passes the cell's current value and the
' column name to GetFieldString from DataRowBase. Every setter passes the current value, the new
' value and the column name to SetField, so any conversion, null handling or change tracking is
' decided there and is the same for all properties. The checklist columns come in groups of Yes,
' No and a third UnNec or Nec answer per item, stored as separate strings. A date column, a time
' column and a free extra item complete the row.
Partial Public Class dsTraIva_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _IVA_088Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The Yes, No and UnNec properties of one item map to three independent columns, and setting
    ''' one does not clear the others, so a caller that wants a single answer must reset the rest
    ''' itself.
    ''' </summary>
    Public Property ChkLst_TraInF24No() As String
      Get
        ' The same column object is used twice, as indexer into this row to read the raw cell and
        ' for its ColumnName, so both arguments always refer to one column; reading through the
        ' default indexer on a row whose state is Deleted throws before GetFieldString runs.
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_TraInF24NoColumn), Me.dtIVA_088.ChkLst_TraInF24NoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The current cell value is handed to SetField together with the new one and the column
        ' name, so any comparison of old against new happens in the base class; no check or
        ' trimming is applied here and the string is passed as given.
        Me.SetField(Me(Me.dtIVA_088.ChkLst_TraInF24NoColumn), Value, Me.dtIVA_088.ChkLst_TraInF24NoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Adding an answer column follows this same pattern: the matching column member must exist on
    ''' the table behind dtIVA_088, otherwise the property fails at compile time rather than at run
    ''' time.
    ''' </summary>
    Public Property ChkLst_TraInF24UnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_TraInF24UnNecColumn), Me.dtIVA_088.ChkLst_TraInF24UnNecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_TraInF24UnNecColumn), Value, Me.dtIVA_088.ChkLst_TraInF24UnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Every property here returns and accepts String, including the checklist answers, so whatever
    ''' value a caller writes for a ticked box is what is stored; the meaning of a particular value
    ''' is not defined in this class.
    ''' </summary>
    Public Property ChkLst_LettSalYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_LettSalYesColumn), Me.dtIVA_088.ChkLst_LettSalYesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_LettSalYesColumn), Value, Me.dtIVA_088.ChkLst_LettSalYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_LettSalNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_LettSalNoColumn), Me.dtIVA_088.ChkLst_LettSalNoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_LettSalNoColumn), Value, Me.dtIVA_088.ChkLst_LettSalNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_LettSalUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_LettSalUnNecColumn), Me.dtIVA_088.ChkLst_LettSalUnNecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_LettSalUnNecColumn), Value, Me.dtIVA_088.ChkLst_LettSalUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ImpTelYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_ImpTelYesColumn), Me.dtIVA_088.ChkLst_ImpTelYesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_ImpTelYesColumn), Value, Me.dtIVA_088.ChkLst_ImpTelYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ImpTelNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_ImpTelNoColumn), Me.dtIVA_088.ChkLst_ImpTelNoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_ImpTelNoColumn), Value, Me.dtIVA_088.ChkLst_ImpTelNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_ImpTelUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_ImpTelUnNecColumn), Me.dtIVA_088.ChkLst_ImpTelUnNecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_ImpTelUnNecColumn), Value, Me.dtIVA_088.ChkLst_ImpTelUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AbLasYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_AbLasYesColumn), Me.dtIVA_088.ChkLst_AbLasYesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_AbLasYesColumn), Value, Me.dtIVA_088.ChkLst_AbLasYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AbLasNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_AbLasNoColumn), Me.dtIVA_088.ChkLst_AbLasNoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_AbLasNoColumn), Value, Me.dtIVA_088.ChkLst_AbLasNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_AbLasUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_AbLasUnNecColumn), Me.dtIVA_088.ChkLst_AbLasUnNecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_AbLasUnNecColumn), Value, Me.dtIVA_088.ChkLst_AbLasUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_VIYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_VIYesColumn), Me.dtIVA_088.ChkLst_VIYesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_VIYesColumn), Value, Me.dtIVA_088.ChkLst_VIYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_VINo() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_VINoColumn), Me.dtIVA_088.ChkLst_VINoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_VINoColumn), Value, Me.dtIVA_088.ChkLst_VINoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The VI group keeps the same three-way layout as the others, but its third property and
    ''' column are named VINec rather than with the UnNec suffix used by every other group here, so
    ''' a lookup by that suffix would not match it.
    ''' </summary>
    Public Property ChkLst_VINec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_VINecColumn), Me.dtIVA_088.ChkLst_VINecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_VINecColumn), Value, Me.dtIVA_088.ChkLst_VINecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatVarFornTmp is typed as String, not Date, and no parsing or format check happens in this
    ''' property, so comparing or sorting these values is a text comparison unless callers keep one
    ''' fixed format.
    ''' </summary>
    Public Property DatVarFornTmp() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.DatVarFornTmpColumn), Me.dtIVA_088.DatVarFornTmpColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.DatVarFornTmpColumn), Value, Me.dtIVA_088.DatVarFornTmpColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The time is kept in bridator own column, apart from DatVarFornTmp. The two are written
    ''' independently, and nothing here checks that both are filled or that they agree.
    ''' </summary>
    Public Property OraVarFornTmp() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.OraVarFornTmpColumn), Me.dtIVA_088.OraVarFornTmpColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.OraVarFornTmpColumn), Value, Me.dtIVA_088.OraVarFornTmpColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The FornTemp group and the Forn group below each have their own Yes, No and UnNec columns,
    ''' so an answer given for one does not carry over to the other.
    ''' </summary>
    Public Property ChkLst_FornTempYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_FornTempYesColumn), Me.dtIVA_088.ChkLst_FornTempYesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_FornTempYesColumn), Value, Me.dtIVA_088.ChkLst_FornTempYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_FornTempNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_FornTempNoColumn), Me.dtIVA_088.ChkLst_FornTempNoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_FornTempNoColumn), Value, Me.dtIVA_088.ChkLst_FornTempNoColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_FornTempUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_FornTempUnNecColumn), Me.dtIVA_088.ChkLst_FornTempUnNecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_FornTempUnNecColumn), Value, Me.dtIVA_088.ChkLst_FornTempUnNecColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_FornYes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_FornYesColumn), Me.dtIVA_088.ChkLst_FornYesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_FornYesColumn), Value, Me.dtIVA_088.ChkLst_FornYesColumn.ColumnName)
      End Set
    End Property

    Public Property ChkLst_FornNo() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_FornNoColumn), Me.dtIVA_088.ChkLst_FornNoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_FornNoColumn), Value, Me.dtIVA_088.ChkLst_FornNoColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' As with the other UnNec columns, this value is stored alongside ChkLst_FornYes and
    ''' ChkLst_FornNo without either setter reading the others.
    ''' </summary>
    Public Property ChkLst_FornUnNec() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_FornUnNecColumn), Me.dtIVA_088.ChkLst_FornUnNecColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_FornUnNecColumn), Value, Me.dtIVA_088.ChkLst_FornUnNecColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The extra item carries bridator own code and description next to bridator answers. The code is
    ''' stored as given, with no lookup against any list here.
    ''' </summary>
    Public Property ChkLst_Altro01Cod() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro01CodColumn), Me.dtIVA_088.ChkLst_Altro01CodColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro01CodColumn), Value, Me.dtIVA_088.ChkLst_Altro01CodColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The description lives in its own column and is written on its own, so changing
    ''' ChkLst_Altro01Cod does not refresh or clear this text.
    ''' </summary>
    Public Property ChkLst_Altro01Dex() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro01DexColumn), Me.dtIVA_088.ChkLst_Altro01DexColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro01DexColumn), Value, Me.dtIVA_088.ChkLst_Altro01DexColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The Yes answer for the extra item is stored like the other groups, as a separate string with
    ''' no link to whether ChkLst_Altro01Cod is filled.
    ''' </summary>
    Public Property ChkLst_Altro01Yes() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro01YesColumn), Me.dtIVA_088.ChkLst_Altro01YesColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro01YesColumn), Value, Me.dtIVA_088.ChkLst_Altro01YesColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same binding as the Yes property above but on ChkLst_Altro01NoColumn; a row can hold both
    ''' answers at once, since neither setter reads the other column.
    ''' </summary>
    Public Property ChkLst_Altro01No() As String
      Get
        Return Me.GetFieldString(Me(Me.dtIVA_088.ChkLst_Altro01NoColumn), Me.dtIVA_088.ChkLst_Altro01NoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dtIVA_088.ChkLst_Altro01NoColumn), Value, Me.dtIVA_088.ChkLst_Altro01NoColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
