' Exposes typed read and write properties over the columns of one IVA_001 row in the
' dsTraIva_Dichiarazione dataset, through the nested _IVA_001Row partial class. Every getter
' passes the row's current cell and the column's name to a base-class helper, GetFieldString or
' GetFieldShort depending on the property type. Every setter passes the cell, the new value and
' the column name to SetField. The Column objects all come from dtIVA_001, so that table decides
' which column each property maps to. Only TipoDich checks its value before writing: it accepts 0
' through 5, and for anything else it shows a modal message and leaves the cell unchanged.
Partial Public Class dsTraIva_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _IVA_001Row : Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' The row is indexed by the Column object taken from dtIVA_001, not by a literal name string,
    ''' and ColumnName is passed to the helper as a separate argument. Renaming this property
    ''' therefore does not change which column it reads or writes.
    ''' </summary>
    Public Property KeyRagSoc() As String
      Get
        Return GetFieldString(Me(dtIVA_001.KeyRagSocColumn), dtIVA_001.KeyRagSocColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.KeyRagSocColumn), Value, dtIVA_001.KeyRagSocColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' KeyCodFis and CodFis further down are separate columns. Each setter writes only its own
    ''' column, so changing one never updates the other.
    ''' </summary>
    Public Property KeyCodFis() As String
      Get
        Return GetFieldString(Me(dtIVA_001.KeyCodFisColumn), dtIVA_001.KeyCodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.KeyCodFisColumn), Value, dtIVA_001.KeyCodFisColumn.ColumnName)
      End Set
    End Property

    Public Property SubIns() As String
      Get
        Return GetFieldString(Me(dtIVA_001.SubInsColumn), dtIVA_001.SubInsColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.SubInsColumn), Value, dtIVA_001.SubInsColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Regime is read as a Short, and its setter forwards any Short unchecked, unlike TipoDich. Any
    ''' range rule for this column has to be enforced by the caller.
    ''' </summary>
    Public Property Regime() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.RegimeColumn), dtIVA_001.RegimeColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.RegimeColumn), Value, dtIVA_001.RegimeColumn.ColumnName)
      End Set
    End Property

    Public Property PrgForn() As String
      Get
        Return GetFieldString(Me(dtIVA_001.PrgFornColumn), dtIVA_001.PrgFornColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.PrgFornColumn), Value, dtIVA_001.PrgFornColumn.ColumnName)
      End Set
    End Property

    Public Property CodCaf() As String
      Get
        Return GetFieldString(Me(dtIVA_001.CodCafColumn), dtIVA_001.CodCafColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.CodCafColumn), Value, dtIVA_001.CodCafColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' DatConsegna is typed String, so this accessor does no date parsing or format check. Whatever
    ''' text the caller supplies goes to SetField unchanged.
    ''' </summary>
    Public Property DatConsegna() As String
      Get
        Return GetFieldString(Me(dtIVA_001.DatConsegnaColumn), dtIVA_001.DatConsegnaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.DatConsegnaColumn), Value, dtIVA_001.DatConsegnaColumn.ColumnName)
      End Set
    End Property

    Public Property CodAnag() As String
      Get
        Return GetFieldString(Me(dtIVA_001.CodAnagColumn), dtIVA_001.CodAnagColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.CodAnagColumn), Value, dtIVA_001.CodAnagColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The getter applies no range check. A value that reached the column without passing through
    ''' this setter comes back as stored, even if it lies outside 0 to 5.
    ''' </summary>
    Public Property TipoDich() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.TipoDichColumn), dtIVA_001.TipoDichColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' Membership is tested by searching for Value's text inside the pipe-separated list.
        ' Because the listed digits are split by pipes, only single digits 0 to 5 can match. For
        ' example, 3 gives "3" and is found; 7 gives "7" and is not found; 12 gives "12", which
        ' never occurs in the list; -1 gives "-1", which is also absent.
        If "0|1|2|3|4|5".Contains(Value.ToString) Then
          SetField(Me(dtIVA_001.TipoDichColumn), Value, dtIVA_001.TipoDichColumn.ColumnName)
        Else
          ' A rejected value is not written and no exception is raised. The column keeps bridator
          ' previous value, and the caller gets no signal beyond this modal message box, which
          ' blocks until the user closes it.
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella IVA_001", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' This Short setter and the related TipoDich-style columns that follow (ReddIrap,
    ''' PrgTipoDichIrap, TipoDichSemp770, TipoDichIrap, TipoDichCNM, PrgTipoDichCNM) write without
    ''' the 0-to-5 check that TipoDich applies.
    ''' </summary>
    Public Property PrgTipoDichRed() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.PrgTipoDichRedColumn), dtIVA_001.PrgTipoDichRedColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.PrgTipoDichRedColumn), Value, dtIVA_001.PrgTipoDichRedColumn.ColumnName)
      End Set
    End Property

    Public Property ReddIrap() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.ReddIrapColumn), dtIVA_001.ReddIrapColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.ReddIrapColumn), Value, dtIVA_001.ReddIrapColumn.ColumnName)
      End Set
    End Property

    Public Property PrgTipoDichIrap() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.PrgTipoDichIrapColumn), dtIVA_001.PrgTipoDichIrapColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.PrgTipoDichIrapColumn), Value, dtIVA_001.PrgTipoDichIrapColumn.ColumnName)
      End Set
    End Property

    Public Property TipoDichSemp770() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.TipoDichSemp770Column), dtIVA_001.TipoDichSemp770Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.TipoDichSemp770Column), Value, dtIVA_001.TipoDichSemp770Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' CorrIntParz770 is a String column, even though the neighbouring 770 field is a Short. Read
    ''' and write it as text.
    ''' </summary>
    Public Property CorrIntParz770() As String
      Get
        Return GetFieldString(Me(dtIVA_001.CorrIntParz770Column), dtIVA_001.CorrIntParz770Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.CorrIntParz770Column), Value, dtIVA_001.CorrIntParz770Column.ColumnName)
      End Set
    End Property

    Public Property TipoDichIrap() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.TipoDichIrapColumn), dtIVA_001.TipoDichIrapColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.TipoDichIrapColumn), Value, dtIVA_001.TipoDichIrapColumn.ColumnName)
      End Set
    End Property

    Public Property TipoDichCNM() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.TipoDichCNMColumn), dtIVA_001.TipoDichCNMColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.TipoDichCNMColumn), Value, dtIVA_001.TipoDichCNMColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' ImpDal and ImpAl are both plain String columns. This class does not compare the two values
    ''' or enforce any ordering between them.
    ''' </summary>
    Public Property ImpDal() As String
      Get
        Return GetFieldString(Me(dtIVA_001.ImpDalColumn), dtIVA_001.ImpDalColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.ImpDalColumn), Value, dtIVA_001.ImpDalColumn.ColumnName)
      End Set
    End Property

    Public Property ImpAl() As String
      Get
        Return GetFieldString(Me(dtIVA_001.ImpAlColumn), dtIVA_001.ImpAlColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.ImpAlColumn), Value, dtIVA_001.ImpAlColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Simulazione is stored as text. No set of allowed values is checked here, so any string,
    ''' including an empty one, goes to SetField.
    ''' </summary>
    Public Property Simulazione() As String
      Get
        Return GetFieldString(Me(dtIVA_001.SimulazioneColumn), dtIVA_001.SimulazioneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.SimulazioneColumn), Value, dtIVA_001.SimulazioneColumn.ColumnName)
      End Set
    End Property

    Public Property PrgTipoDichCNM() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.PrgTipoDichCNMColumn), dtIVA_001.PrgTipoDichCNMColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.PrgTipoDichCNMColumn), Value, dtIVA_001.PrgTipoDichCNMColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' SocFuse and RettPres follow the same unchecked String pattern. Their content is validated
    ''' only by whatever SetField and the column definition impose.
    ''' </summary>
    Public Property SocFuse() As String
      Get
        Return GetFieldString(Me(dtIVA_001.SocFuseColumn), dtIVA_001.SocFuseColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.SocFuseColumn), Value, dtIVA_001.SocFuseColumn.ColumnName)
      End Set
    End Property

    Public Property RettPres() As String
      Get
        Return GetFieldString(Me(dtIVA_001.RettPresColumn), dtIVA_001.RettPresColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.RettPresColumn), Value, dtIVA_001.RettPresColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' FisDiv is read through GetFieldShort, and any Short is written as given.
    ''' </summary>
    Public Property FisDiv() As Short
      Get
        Return GetFieldShort(Me(dtIVA_001.FisDivColumn), dtIVA_001.FisDivColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dtIVA_001.FisDivColumn), Value, dtIVA_001.FisDivColumn.ColumnName)
      End Set
    End Property

    Public Property CodFis() As String
      Get
        Return GetFieldString(Me(dtIVA_001.CodFisColumn), dtIVA_001.CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.CodFisColumn), Value, dtIVA_001.CodFisColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' ParIva is held as a String, so leading zeros in the stored text are kept rather than lost to
    ''' a numeric conversion in this accessor.
    ''' </summary>
    Public Property ParIva() As String
      Get
        Return GetFieldString(Me(dtIVA_001.ParIvaColumn), dtIVA_001.ParIvaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.ParIvaColumn), Value, dtIVA_001.ParIvaColumn.ColumnName)
      End Set
    End Property

    Public Property Artig() As String
      Get
        Return GetFieldString(Me(dtIVA_001.ArtigColumn), dtIVA_001.ArtigColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.ArtigColumn), Value, dtIVA_001.ArtigColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' AmmStr is the last mapped column in this part of the class. A new column needs its own
    ''' Column property on dtIVA_001 before an accessor in this pattern can reference it.
    ''' </summary>
    Public Property AmmStr() As String
      Get
        Return GetFieldString(Me(dtIVA_001.AmmStrColumn), dtIVA_001.AmmStrColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dtIVA_001.AmmStrColumn), Value, dtIVA_001.AmmStrColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
