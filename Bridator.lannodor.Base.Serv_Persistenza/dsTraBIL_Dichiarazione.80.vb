' Exposes each numeric column of the _BIL_006Row in the dsTraBIL_Dichiarazione dataset as a Long.
' Every field comes as a pair: a read-write property whose getter calls GetFieldlong with a fixed
' False flag and whose setter hands the value to SetField, and a read-only overload that passes a
' caller-supplied bolNegative flag to the same GetFieldlong call. Both forms find the cell through
' a column object of dtBIL_006 and also pass that column's name, so every read and write goes
' through the DataRowBase helpers. No property keeps state of its own, and the row's cells are the
' only storage.
Imports System.Data.SqlTypes

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione 'Typed DataSet
  Inherits DataSetBase

  Partial Public Class _BIL_006Row 'Typed DataRow
    Inherits DataRowBase

    '******************************************************************************
    '*    METHODS AND PROPERTIES FOR EACH DBBIL_006 FIELD
    '******************************************************************************

    Public Overloads Property AVI6Incre() As Long
      Get
        ' Me(column) uses the DataRow indexer to fetch the cell's current value, which
        ' GetFieldlong receives along with the column name; because the flag is fixed at False,
        ' this getter gives the same result as AVI6Incre(False).
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI6IncreColumn), dtBIL_006.AVI6IncreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' SetField receives the cell's current value, the new Long and the column name, so any
        ' conversion or check on the write happens there and not in this property.
        Me.SetField(Me(Me.dtBIL_006.AVI6IncreColumn), value, dtBIL_006.AVI6IncreColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Overloads lets this read-only form share its name with the read-write property, and VB picks
    ''' it whenever an argument is supplied; for example, row.AVI6Incre(True) passes True to
    ''' GetFieldlong instead of the fixed False.
    ''' </summary>
    Public Overloads ReadOnly Property AVI6Incre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI6IncreColumn), dtBIL_006.AVI6IncreColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Uses the AVI6Incre shape with AVI6DecreColumn in both places; the cell lookup and the name
    ''' argument must come from the same column object so that GetFieldlong sees a matching value
    ''' and name.
    ''' </summary>
    Public Overloads Property AVI6Decre() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI6DecreColumn), dtBIL_006.AVI6DecreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI6DecreColumn), value, dtBIL_006.AVI6DecreColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI6Decre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI6DecreColumn), dtBIL_006.AVI6DecreColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI6Ricla() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI6RiclaColumn), dtBIL_006.AVI6RiclaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI6RiclaColumn), value, dtBIL_006.AVI6RiclaColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI6Ricla(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI6RiclaColumn), dtBIL_006.AVI6RiclaColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Same pattern as AVI6Incre. Each field reads and writes only bridator own column, and no field
    ''' here is computed from another.
    ''' </summary>
    Public Overloads Property AVI7() As Long
      Get
        ' Inside the row class, Me.dtBIL_006 and the bare dtBIL_006 resolve to the same member, so
        ' the cell and the column name always come from one column object.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7Column), dtBIL_006.AVI7Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI7Column), value, dtBIL_006.AVI7Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI7(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7Column), dtBIL_006.AVI7Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Q_AVI7 has bridator own column. Bridator getter and setter never read or update AVI7, so keeping the
    ''' two consistent is up to the caller.
    ''' </summary>
    Public Overloads Property Q_AVI7() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.Q_AVI7Column), dtBIL_006.Q_AVI7Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.Q_AVI7Column), value, dtBIL_006.Q_AVI7Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' None of the bolNegative overloads can write; a change to the value has to go through the
    ''' setter of the parameterless property.
    ''' </summary>
    Public Overloads ReadOnly Property Q_AVI7(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.Q_AVI7Column), dtBIL_006.Q_AVI7Column.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI7Attr() As Long
      Get
        ' Each accessor from AVI7Attr through AVI7Ricla refers to its column property directly, so
        ' if a column is renamed or removed from dtBIL_006, the matching accessor stops compiling
        ' instead of failing at run time.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7AttrColumn), dtBIL_006.AVI7AttrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI7AttrColumn), value, dtBIL_006.AVI7AttrColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI7Attr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7AttrColumn), dtBIL_006.AVI7AttrColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI7AltreDest() As Long
      Get
        ' The setter takes a ByVal Long, so a caller holding an Integer is widened implicitly,
        ' while a Decimal or Double needs an explicit conversion under Option Strict On.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7AltreDestColumn), dtBIL_006.AVI7AltreDestColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI7AltreDestColumn), value, dtBIL_006.AVI7AltreDestColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI7AltreDest(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7AltreDestColumn), dtBIL_006.AVI7AltreDestColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI7Incre() As Long
      Get
        ' Me(column) is evaluated before GetFieldlong runs, so reading a row in the Deleted state
        ' throws DeletedRowInaccessibleException from the DataRow indexer itself.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7IncreColumn), dtBIL_006.AVI7IncreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' The setter also reads Me(column) before calling SetField, so the same deleted-row
        ' failure applies when writing.
        Me.SetField(Me(Me.dtBIL_006.AVI7IncreColumn), value, dtBIL_006.AVI7IncreColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI7Incre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7IncreColumn), dtBIL_006.AVI7IncreColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI7Decre() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7DecreColumn), dtBIL_006.AVI7DecreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI7DecreColumn), value, dtBIL_006.AVI7DecreColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI7Decre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7DecreColumn), dtBIL_006.AVI7DecreColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI7Ricla() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7RiclaColumn), dtBIL_006.AVI7RiclaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI7RiclaColumn), value, dtBIL_006.AVI7RiclaColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI7Ricla(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI7RiclaColumn), dtBIL_006.AVI7RiclaColumn.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' The AVI8 group repeats the AVI7 group field for field against bridator own columns. A field
    ''' added to one group does not appear in the other unless it is written there too.
    ''' </summary>
    Public Overloads Property AVI8() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8Column), dtBIL_006.AVI8Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI8Column), value, dtBIL_006.AVI8Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI8(ByVal bolNegative As Boolean) As Long
      Get
        ' Only this overload lets a caller choose the bolNegative value for AVI8, because the
        ' parameterless form always passes False.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8Column), dtBIL_006.AVI8Column.ColumnName, bolNegative)
      End Get
    End Property


    ''' <summary>
    ''' Q_AVI8 has bridator own column. Bridator getter and setter never read or update AVI8, so keeping the
    ''' two consistent is up to the caller.
    ''' </summary>
    Public Overloads Property Q_AVI8() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.Q_AVI8Column), dtBIL_006.Q_AVI8Column.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.Q_AVI8Column), value, dtBIL_006.Q_AVI8Column.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property Q_AVI8(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.Q_AVI8Column), dtBIL_006.Q_AVI8Column.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI8Attr() As Long
      Get
        ' AVI8Attr is the AVI8 counterpart of AVI7Attr and reads AVI8AttrColumn alone, so setting
        ' one of the two leaves the other unchanged.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8AttrColumn), dtBIL_006.AVI8AttrColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI8AttrColumn), value, dtBIL_006.AVI8AttrColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI8Attr(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8AttrColumn), dtBIL_006.AVI8AttrColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI8AltreDest() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8AltreDestColumn), dtBIL_006.AVI8AltreDestColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI8AltreDestColumn), value, dtBIL_006.AVI8AltreDestColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI8AltreDest(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8AltreDestColumn), dtBIL_006.AVI8AltreDestColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI8Incre() As Long
      Get
        ' Traced example: setting AVI8Incre = 12 passes the current cell value, 12 and
        ' "AVI8IncreColumn's name" to SetField, and a later AVI8Incre read returns whatever
        ' GetFieldlong makes of that cell with the flag False.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8IncreColumn), dtBIL_006.AVI8IncreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI8IncreColumn), value, dtBIL_006.AVI8IncreColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI8Incre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8IncreColumn), dtBIL_006.AVI8IncreColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI8Decre() As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8DecreColumn), dtBIL_006.AVI8DecreColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI8DecreColumn), value, dtBIL_006.AVI8DecreColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI8Decre(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8DecreColumn), dtBIL_006.AVI8DecreColumn.ColumnName, bolNegative)
      End Get
    End Property


    Public Overloads Property AVI8Ricla() As Long
      Get
        ' AVI8Ricla ends the row's accessors. A new column needs both a read-write property and a
        ' bolNegative overload, and each must name the new column in both arguments.
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8RiclaColumn), dtBIL_006.AVI8RiclaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        Me.SetField(Me(Me.dtBIL_006.AVI8RiclaColumn), value, dtBIL_006.AVI8RiclaColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property AVI8Ricla(ByVal bolNegative As Boolean) As Long
      Get
        Return MyBase.GetFieldlong(Me(Me.dtBIL_006.AVI8RiclaColumn), dtBIL_006.AVI8RiclaColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
