' Exposes the cells of one table row as typed properties, each getter and setter handing the
' column object and its name to the base row helpers GetFieldlong, GetFieldString, GetFieldShort
' or SetField. Most Int64 columns come in pairs of the same name: a read-write property whose
' getter passes False as the flag, and a read-only overload that takes the flag from the caller.
' String and Int16 columns have a single read-write property with no flag. Every access
' dereferences the typed table reference dtBIL_005, so that reference must be set before any
' property is touched. Option Strict Off lets these calls rely on implicit and late-bound
' conversions.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

  Partial Public Class _BIL_005Row
        Inherits DataRowBase

#Region "The fields used to store data."
#End Region

    ''' <summary>
    ''' Read-only: the value can be read with a caller-chosen flag, but this property offers no way
    ''' to assign it.
    ''' </summary>
    Public ReadOnly Property Q_ValFinBI1Dett(ByVal bolNegative As Boolean) As Int64
      Get
        ' The column object locates the cell through the row's default indexer, and its ColumnName
        ' travels alongside as a separate argument to the helper.
        Return GetFieldlong(Me(Me.dtBIL_005.Q_ValFinBI1DettColumn), Me.dtBIL_005.Q_ValFinBI1DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IncludiBI1Dett() As String
      Get
        ' No flag is passed for text columns; how the raw cell, including an empty or null one,
        ' becomes a String is left to GetFieldString.
        Return GetFieldString(Me(Me.dtBIL_005.IncludiBI1DettColumn), Me.dtBIL_005.IncludiBI1DettColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Argument order differs from the getters: SetField takes the cell, then the new value,
        ' then the column name.
        SetField(Me(Me.dtBIL_005.IncludiBI1DettColumn), value, Me.dtBIL_005.IncludiBI1DettColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The parameterless getter always passes False, so reading ValIniBI2Dett gives the same result
    ''' as ValIniBI2Dett(False).
    ''' </summary>
    Public Property ValIniBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.ValIniBI2DettColumn), Me.dtBIL_005.ValIniBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.ValIniBI2DettColumn), value, Me.dtBIL_005.ValIniBI2DettColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Overloads are picked by argument count: obj.ValIniBI2Dett reads with False and
    ''' obj.ValIniBI2Dett(True) reads with True. Assignment is possible only through the
    ''' parameterless form.
    ''' </summary>
    Public ReadOnly Property ValIniBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.ValIniBI2DettColumn), Me.dtBIL_005.ValIniBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Int16 cell read through GetFieldShort, so the property holds only -32768 to 32767. Assigning
    ''' a wider number outside that range fails when it is converted to Int16.
    ''' </summary>
    Public Property FlagValIniBI2D() As Int16
      Get
        Return GetFieldShort(Me(Me.dtBIL_005.FlagValIniBI2DColumn), Me.dtBIL_005.FlagValIniBI2DColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        SetField(Me(Me.dtBIL_005.FlagValIniBI2DColumn), value, Me.dtBIL_005.FlagValIniBI2DColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The setter writes the Int64 exactly as given. The flag exists only on the read path, so a
    ''' value read with True and written back can differ from what was stored.
    ''' </summary>
    Public Property IncreBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.IncreBI2DettColumn), Me.dtBIL_005.IncreBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.IncreBI2DettColumn), value, Me.dtBIL_005.IncreBI2DettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IncreBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.IncreBI2DettColumn), Me.dtBIL_005.IncreBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Each increment and decrement column is an independent cell. Setting one does not recompute
    ''' any other value in the row.
    ''' </summary>
    Public Property DecreBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.DecreBI2DettColumn), Me.dtBIL_005.DecreBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.DecreBI2DettColumn), value, Me.dtBIL_005.DecreBI2DettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property DecreBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.DecreBI2DettColumn), Me.dtBIL_005.DecreBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same pair pattern as the columns above: the parameterless form is read-write with False, and
    ''' the flag overload below is read-only.
    ''' </summary>
    Public Property AmmoBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.AmmoBI2DettColumn), Me.dtBIL_005.AmmoBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.AmmoBI2DettColumn), value, Me.dtBIL_005.AmmoBI2DettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AmmoBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.AmmoBI2DettColumn), Me.dtBIL_005.AmmoBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Like every Int64 pair here, both overloads read the same cell, so a caller can mix them
    ''' freely without any caching between reads.
    ''' </summary>
    Public Property ArroBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.ArroBI2DettColumn), Me.dtBIL_005.ArroBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.ArroBI2DettColumn), value, Me.dtBIL_005.ArroBI2DettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ArroBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.ArroBI2DettColumn), Me.dtBIL_005.ArroBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' ValFinBI2Dett and Q_ValFinBI2Dett are backed by different columns. Writing one leaves the
    ''' other unchanged, because no setter in this class touches more than one cell.
    ''' </summary>
    Public Property ValFinBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.ValFinBI2DettColumn), Me.dtBIL_005.ValFinBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.ValFinBI2DettColumn), value, Me.dtBIL_005.ValFinBI2DettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ValFinBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.ValFinBI2DettColumn), Me.dtBIL_005.ValFinBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Reads and writes go straight to the row on each call, with nothing kept in fields, so the
    ''' value always reflects the row's current cell.
    ''' </summary>
    Public Property Q_ValFinBI2Dett() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.Q_ValFinBI2DettColumn), Me.dtBIL_005.Q_ValFinBI2DettColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.Q_ValFinBI2DettColumn), value, Me.dtBIL_005.Q_ValFinBI2DettColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Q_ValFinBI2Dett(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.Q_ValFinBI2DettColumn), Me.dtBIL_005.Q_ValFinBI2DettColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Text column without a flag overload, mirroring IncludiBI1Dett above.
    ''' </summary>
    Public Property IncludiBI2Dett() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.IncludiBI2DettColumn), Me.dtBIL_005.IncludiBI2DettColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(Me.dtBIL_005.IncludiBI2DettColumn), value, Me.dtBIL_005.IncludiBI2DettColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is the first of four consecutive plain text cells (CommentoBI, CommentoImmoImm,
    ''' IntroImmoMat, IntroBII). Each maps to its own column through GetFieldString and SetField.
    ''' </summary>
    Public Property CommentoBI() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.CommentoBIColumn), Me.dtBIL_005.CommentoBIColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(Me.dtBIL_005.CommentoBIColumn), value, Me.dtBIL_005.CommentoBIColumn.ColumnName)
      End Set
    End Property
    Public Property CommentoImmoImm() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.CommentoImmoImmColumn), Me.dtBIL_005.CommentoImmoImmColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(Me.dtBIL_005.CommentoImmoImmColumn), value, Me.dtBIL_005.CommentoImmoImmColumn.ColumnName)
      End Set
    End Property
    Public Property IntroImmoMat() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.IntroImmoMatColumn), Me.dtBIL_005.IntroImmoMatColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(Me.dtBIL_005.IntroImmoMatColumn), value, Me.dtBIL_005.IntroImmoMatColumn.ColumnName)
      End Set
    End Property
    Public Property IntroBII() As String
      Get
        Return GetFieldString(Me(Me.dtBIL_005.IntroBIIColumn), Me.dtBIL_005.IntroBIIColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(Me.dtBIL_005.IntroBIIColumn), value, Me.dtBIL_005.IntroBIIColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' BII1 starts a group of five Int64 columns (BII1, Q_BII1, BII1Incre, BII1Ricla, BII1Decre).
    ''' Each has its own cell and follows the read-write plus flag-overload pattern.
    ''' </summary>
    Public Property BII1() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1Column), Me.dtBIL_005.BII1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.BII1Column), value, Me.dtBIL_005.BII1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Reading BII1 with True versus False differs only in the flag passed to GetFieldlong. The
    ''' stored cell is the same.
    ''' </summary>
    Public ReadOnly Property BII1(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1Column), Me.dtBIL_005.BII1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Q_BII1() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.Q_BII1Column), Me.dtBIL_005.Q_BII1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.Q_BII1Column), value, Me.dtBIL_005.Q_BII1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Q_BII1(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.Q_BII1Column), Me.dtBIL_005.Q_BII1Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Writing BII1Incre, BII1Ricla or BII1Decre does not adjust BII1 or Q_BII1. Any totals over
    ''' these columns must be computed by the caller.
    ''' </summary>
    Public Property BII1Incre() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1IncreColumn), Me.dtBIL_005.BII1IncreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.BII1IncreColumn), value, Me.dtBIL_005.BII1IncreColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property BII1Incre(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1IncreColumn), Me.dtBIL_005.BII1IncreColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' BII1Ricla is read and written like the increment column, with no sign constraint enforced on
    ''' assignment.
    ''' </summary>
    Public Property BII1Ricla() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1RiclaColumn), Me.dtBIL_005.BII1RiclaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.BII1RiclaColumn), value, Me.dtBIL_005.BII1RiclaColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property BII1Ricla(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1RiclaColumn), Me.dtBIL_005.BII1RiclaColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The setter accepts any Int64, including zero or negative numbers. Range checks, if any
    ''' apply, happen outside this property.
    ''' </summary>
    Public Property BII1Decre() As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1DecreColumn), Me.dtBIL_005.BII1DecreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        SetField(Me(Me.dtBIL_005.BII1DecreColumn), value, Me.dtBIL_005.BII1DecreColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is the last flag overload in the class. As with the others, calling it with False
    ''' returns the same value as the parameterless BII1Decre getter.
    ''' </summary>
    Public ReadOnly Property BII1Decre(ByVal bolNegative As Boolean) As Int64
      Get
        Return GetFieldlong(Me(Me.dtBIL_005.BII1DecreColumn), Me.dtBIL_005.BII1DecreColumn.ColumnName, bolNegative)
      End Get
    End Property
  End Class

End Class
