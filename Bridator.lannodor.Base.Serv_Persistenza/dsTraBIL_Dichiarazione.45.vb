' Provides typed read and write access to the numeric and text cells of one row of the BIL_005
' table, as a row class nested inside a partial dataset class. Each Long field comes as a pair: a
' read/write property that reads through GetFieldlong with the flag False and writes through
' SetField, and a read-only overload of the same name that passes a caller-supplied flag to
' GetFieldlong. String fields read through GetFieldString, which takes no flag. Each accessor
' finds its column through dtBIL_005 and gives the helper both the current cell value and that
' column's name. Conversion is therefore left to the helpers, and the row keeps no fields of its
' own.
Option Strict Off
Option Explicit On

Imports System


Partial Public Class dsTraBIL_Dichiarazione
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
  Partial Public Class _BIL_005Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Own Members "

#End Region

    ''' <summary>
    ''' Only the parameterless form can be written. VB overloads properties by parameter list, so a
    ''' write must go through this form. Reading through it is the same as reading
    ''' IMMValChiusura(False).
    ''' </summary>
    Public Property IMMValChiusura() As Long
      Get
        ' Me.Item(column) gives this row's current cell value, and the column name is passed with
        ' it. Option Strict is Off, so if the helper returns a wider type than Long, the narrowing
        ' happens at run time. An out-of-range value then throws there instead of failing to
        ' compile.
        Return GetFieldlong(Me.Item(dtBIL_005.IMMValChiusuraColumn), dtBIL_005.IMMValChiusuraColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField gets the current cell value, the new value and the column name. Nothing here
        ' checks the range or changes the sign, so what ends up stored depends only on SetField.
        SetField(Me.Item(dtBIL_005.IMMValChiusuraColumn), Value, dtBIL_005.IMMValChiusuraColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The flag is passed on unchanged, and GetFieldlong decides what it does. The cell read is the
    ''' same one the parameterless form reads, so the two overloads can differ only through the
    ''' flag.
    ''' </summary>
    Public ReadOnly Property IMMValChiusura(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.IMMValChiusuraColumn), dtBIL_005.IMMValChiusuraColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Uses the same pair pattern with its own column for both the read and the write, so a change
    ''' to one field never touches another.
    ''' </summary>
    Public Property FinValChiusura() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.FinValChiusuraColumn), dtBIL_005.FinValChiusuraColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.FinValChiusuraColumn), Value, dtBIL_005.FinValChiusuraColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The read-only overload has no setter. Code that wants to store a flagged value has to write
    ''' through FinValChiusura() instead.
    ''' </summary>
    Public ReadOnly Property FinValChiusura(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.FinValChiusuraColumn), dtBIL_005.FinValChiusuraColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property RateoPassivo() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.RateoPassivoColumn), dtBIL_005.RateoPassivoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.RateoPassivoColumn), Value, dtBIL_005.RateoPassivoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RateoPassivo(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.RateoPassivoColumn), dtBIL_005.RateoPassivoColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property RiscontoAttivo() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.RiscontoAttivoColumn), dtBIL_005.RiscontoAttivoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.RiscontoAttivoColumn), Value, dtBIL_005.RiscontoAttivoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property RiscontoAttivo(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.RiscontoAttivoColumn), dtBIL_005.RiscontoAttivoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Text fields have no flag overload: GetFieldString takes only the cell value and the column
    ''' name, so text can be read in only one way.
    ''' </summary>
    Public Property CommentoLocazione() As String
      Get
        Return GetFieldString(Me.Item(dtBIL_005.CommentoLocazioneColumn), dtBIL_005.CommentoLocazioneColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' Writes go through the same SetField used by the Long fields, so any handling it applies
        ' to stored values covers strings too.
        SetField(Me.Item(dtBIL_005.CommentoLocazioneColumn), Value, dtBIL_005.CommentoLocazioneColumn.ColumnName)
      End Set
    End Property

    Public Property IntroImmFin() As String
      Get
        Return GetFieldString(Me.Item(dtBIL_005.IntroImmFinColumn), dtBIL_005.IntroImmFinColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dtBIL_005.IntroImmFinColumn), Value, dtBIL_005.IntroImmFinColumn.ColumnName)
      End Set
    End Property

    Public Property IntroBIII() As String
      Get
        Return GetFieldString(Me.Item(dtBIL_005.IntroBIIIColumn), dtBIL_005.IntroBIIIColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me.Item(dtBIL_005.IntroBIIIColumn), Value, dtBIL_005.IntroBIIIColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Every movement field from here to the end uses bridator own column and the same accessor pattern.
    ''' No field is derived from another in this row, so any totals are stored exactly as they were
    ''' set.
    ''' </summary>
    Public Property BIII1a() As Long
      Get
        ' The column object and its ColumnName come from the same dtBIL_005 entry on each line. If
        ' this pattern is copied for a new field with a mismatched pair, one cell is read while
        ' another column's name goes to the helper.
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aColumn), dtBIL_005.BIII1aColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aColumn), Value, dtBIL_005.BIII1aColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1a(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aColumn), dtBIL_005.BIII1aColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Q_BIII1a has its own column, separate from BIII1a. Setting one leaves the other unchanged,
    ''' and each must be written separately.
    ''' </summary>
    Public Property Q_BIII1a() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.Q_BIII1aColumn), dtBIL_005.Q_BIII1aColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.Q_BIII1aColumn), Value, dtBIL_005.Q_BIII1aColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property Q_BIII1a(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.Q_BIII1aColumn), dtBIL_005.Q_BIII1aColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property BIII1aIncre() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aIncreColumn), dtBIL_005.BIII1aIncreColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aIncreColumn), Value, dtBIL_005.BIII1aIncreColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aIncre(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aIncreColumn), dtBIL_005.BIII1aIncreColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decreases are stored exactly as given, with no sign change in SetField's call. Whether a
    ''' reader sees them as negative depends on the flag passed to the overload below.
    ''' </summary>
    Public Property BIII1aDecre() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aDecreColumn), dtBIL_005.BIII1aDecreColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aDecreColumn), Value, dtBIL_005.BIII1aDecreColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aDecre(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aDecreColumn), dtBIL_005.BIII1aDecreColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property BIII1aSval() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aSvalColumn), dtBIL_005.BIII1aSvalColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aSvalColumn), Value, dtBIL_005.BIII1aSvalColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aSval(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aSvalColumn), dtBIL_005.BIII1aSvalColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property BIII1aRival() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aRivalColumn), dtBIL_005.BIII1aRivalColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aRivalColumn), Value, dtBIL_005.BIII1aRivalColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aRival(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aRivalColumn), dtBIL_005.BIII1aRivalColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property BIII1aRicla() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aRiclaColumn), dtBIL_005.BIII1aRiclaColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aRiclaColumn), Value, dtBIL_005.BIII1aRiclaColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aRicla(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aRiclaColumn), dtBIL_005.BIII1aRiclaColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' BIII1aAltreVar keeps the same accessor pair, so adding a movement field means adding both
    ''' the read/write property and the flagged read-only overload.
    ''' </summary>
    Public Property BIII1aAltreVar() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aAltreVarColumn), dtBIL_005.BIII1aAltreVarColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aAltreVarColumn), Value, dtBIL_005.BIII1aAltreVarColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aAltreVar(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aAltreVarColumn), dtBIL_005.BIII1aAltreVarColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property BIII1aTotVar() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aTotVarColumn), dtBIL_005.BIII1aTotVarColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aTotVarColumn), Value, dtBIL_005.BIII1aTotVarColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aTotVar(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aTotVarColumn), dtBIL_005.BIII1aTotVarColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' BIII1aCosto reads and writes only its own column, with no link to BIII1aRivalTot or the
    ''' movement fields above.
    ''' </summary>
    Public Property BIII1aCosto() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aCostoColumn), dtBIL_005.BIII1aCostoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aCostoColumn), Value, dtBIL_005.BIII1aCostoColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property BIII1aCosto(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aCostoColumn), dtBIL_005.BIII1aCostoColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' BIII1aRivalTot is a column separate from BIII1aRival. Writing either one leaves the other
    ''' unchanged.
    ''' </summary>
    Public Property BIII1aRivalTot() As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aRivalTotColumn), dtBIL_005.BIII1aRivalTotColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me.Item(dtBIL_005.BIII1aRivalTotColumn), Value, dtBIL_005.BIII1aRivalTotColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This is the last flagged overload in the row. Like the others, it calls GetFieldlong with
    ''' the caller's flag in place of the literal False.
    ''' </summary>
    Public ReadOnly Property BIII1aRivalTot(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me.Item(dtBIL_005.BIII1aRivalTotColumn), dtBIL_005.BIII1aRivalTotColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
