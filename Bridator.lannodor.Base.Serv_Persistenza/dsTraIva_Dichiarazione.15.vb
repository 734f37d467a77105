' Gives the typed rows of the _IVA_011 table a strongly typed property for each column, storing
' nothing itself. Every getter reads the cell through the row's default indexer, using a column
' object taken from dtIVA_011, and hands that raw value with the column name to a conversion
' helper of DataRowBase: GetFieldString, GetFieldShort or GetFieldlong. Every setter passes the
' current cell value, the new value and the column name to SetField. Each Int64 column is exposed
' twice: a read-only overload taking bolNegative, and a parameterless read/write property that
' forwards False.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
  Inherits DataSetBase

  Partial Public Class _IVA_011Row
    Inherits DataRowBase

    ''' <summary>
    ''' String columns pair GetFieldString with SetField, and the same dtIVA_011 column appears
    ''' three times in each property, so renaming or retargeting a column means editing every
    ''' occurrence.
    ''' </summary>
    Public Property A4c2() As String
      Get
        ' The value handed to GetFieldString comes from the indexer and has not been converted, so
        ' how a missing or null cell becomes a String is decided inside GetFieldString.
        Return Me.GetFieldString(Me(dtIVA_011.A4c2Column), dtIVA_011.A4c2Column.ColumnName)
      End Get
      Set(ByVal value As String)
        ' SetField receives the cell's current content, read through the same indexer, as well as
        ' the incoming value and the column name.
        Me.SetField(Me(dtIVA_011.A4c2Column), value, dtIVA_011.A4c2Column.ColumnName)
      End Set
    End Property
    Public Property A4ParIva() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_011.A4ParIvaColumn), dtIVA_011.A4ParIvaColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_011.A4ParIvaColumn), value, dtIVA_011.A4ParIvaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload has no setter, so writes to A5Acqc1 go only through the parameterless property
    ''' below; the flag is passed unchanged to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property A5Acqc1(bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A5Acqc1Column), dtIVA_011.A5Acqc1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A5Acqc1() As Int64
      Get
        ' Reading A5Acqc1 gives the same result as reading A5Acqc1(False), since False is fixed
        ' here as the bolNegative argument.
        Return Me.GetFieldlong(Me(dtIVA_011.A5Acqc1Column), dtIVA_011.A5Acqc1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        ' The Int64 setter accepts no flag, so the same SetField call serves whatever bolNegative
        ' a reader later passes.
        Me.SetField(Me(dtIVA_011.A5Acqc1Column), value, dtIVA_011.A5Acqc1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A5Acqc2(bolNegative As Boolean) As Int64
      Get
        ' Same pattern as A5Acqc1: the flag goes straight through, and the parameterless twin
        ' below fixes it at False.
        Return Me.GetFieldlong(Me(dtIVA_011.A5Acqc2Column), dtIVA_011.A5Acqc2Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A5Acqc2() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A5Acqc2Column), dtIVA_011.A5Acqc2Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.A5Acqc2Column), value, dtIVA_011.A5Acqc2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A5Serc1(bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A5Serc1Column), dtIVA_011.A5Serc1Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A5Serc1() As Int64
      Get
        ' A5Serc1 and A5Serc2 follow the A5Acq pair, each bound to its own column.
        Return Me.GetFieldlong(Me(dtIVA_011.A5Serc1Column), dtIVA_011.A5Serc1Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.A5Serc1Column), value, dtIVA_011.A5Serc1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A5Serc2(bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A5Serc2Column), dtIVA_011.A5Serc2Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A5Serc2() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A5Serc2Column), dtIVA_011.A5Serc2Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.A5Serc2Column), value, dtIVA_011.A5Serc2Column.ColumnName)
      End Set
    End Property
    Public Property A10() As Int16
      Get
        ' Int16 columns go through GetFieldShort, which takes no bolNegative flag, so they have
        ' only the single read/write form.
        Return Me.GetFieldShort(Me(dtIVA_011.A10Column), dtIVA_011.A10Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        Me.SetField(Me(dtIVA_011.A10Column), value, dtIVA_011.A10Column.ColumnName)
      End Set
    End Property
    Public Property A11() As String
      Get
        ' A11 is a String column even though the neighbouring A10 is Int16, so values set here are
        ' passed to SetField as strings.
        Return Me.GetFieldString(Me(dtIVA_011.A11Column), dtIVA_011.A11Column.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_011.A11Column), value, dtIVA_011.A11Column.ColumnName)
      End Set
    End Property
    Public Property A12Anno() As String
      Get
        ' A12Anno is held as a String rather than a number, so callers get no numeric conversion
        ' from this accessor.
        Return Me.GetFieldString(Me(dtIVA_011.A12AnnoColumn), dtIVA_011.A12AnnoColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_011.A12AnnoColumn), value, dtIVA_011.A12AnnoColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A12Imp(bolNegative As Boolean) As Int64
      Get
        ' A12Imp follows the two-overload Int64 pattern, and its column is separate from the
        ' A12Anno string column above.
        Return Me.GetFieldlong(Me(dtIVA_011.A12ImpColumn), dtIVA_011.A12ImpColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A12Imp() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A12ImpColumn), dtIVA_011.A12ImpColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.A12ImpColumn), value, dtIVA_011.A12ImpColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property A13(bolNegative As Boolean) As Int64
      Get
        ' A13 uses the same flag-forwarding overload; with bolNegative True the argument differs
        ' from the False used by the plain A13 getter.
        Return Me.GetFieldlong(Me(dtIVA_011.A13Column), dtIVA_011.A13Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property A13() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.A13Column), dtIVA_011.A13Column.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.A13Column), value, dtIVA_011.A13Column.ColumnName)
      End Set
    End Property
    Public Property A14Bar() As String
      Get
        Return Me.GetFieldString(Me(dtIVA_011.A14BarColumn), dtIVA_011.A14BarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_011.A14BarColumn), value, dtIVA_011.A14BarColumn.ColumnName)
      End Set
    End Property
    Public Property CalcA15() As Int16
      Get
        ' CalcA15 and A15 are bound to two different columns, so setting one leaves the other's
        ' cell unchanged.
        Return Me.GetFieldShort(Me(dtIVA_011.CalcA15Column), dtIVA_011.CalcA15Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        Me.SetField(Me(dtIVA_011.CalcA15Column), value, dtIVA_011.CalcA15Column.ColumnName)
      End Set
    End Property
    Public Property A15() As Int16
      Get
        Return Me.GetFieldShort(Me(dtIVA_011.A15Column), dtIVA_011.A15Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        Me.SetField(Me(dtIVA_011.A15Column), value, dtIVA_011.A15Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F31_Studi(bolNegative As Boolean) As Int64
      Get
        ' The F3x_Studi properties repeat the Int64 pair, each reading only its own column through
        ' GetFieldlong.
        Return Me.GetFieldlong(Me(dtIVA_011.F31_StudiColumn), dtIVA_011.F31_StudiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F31_Studi() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F31_StudiColumn), dtIVA_011.F31_StudiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.F31_StudiColumn), value, dtIVA_011.F31_StudiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F32_Studi(bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F32_StudiColumn), dtIVA_011.F32_StudiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F32_Studi() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F32_StudiColumn), dtIVA_011.F32_StudiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.F32_StudiColumn), value, dtIVA_011.F32_StudiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F33_Studi(bolNegative As Boolean) As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F33_StudiColumn), dtIVA_011.F33_StudiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F33_Studi() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F33_StudiColumn), dtIVA_011.F33_StudiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.F33_StudiColumn), value, dtIVA_011.F33_StudiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' F35_StudiA and F35_StudiB are two distinct columns, each read and written on bridator own.
    ''' </summary>
    Public ReadOnly Property F35_StudiA(bolNegative As Boolean) As Int64
      Get
        ' Only F35_StudiAColumn is read here; values in F35_StudiBColumn do not enter this result.
        Return Me.GetFieldlong(Me(dtIVA_011.F35_StudiAColumn), dtIVA_011.F35_StudiAColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F35_StudiA() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F35_StudiAColumn), dtIVA_011.F35_StudiAColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.F35_StudiAColumn), value, dtIVA_011.F35_StudiAColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property F35_StudiB(bolNegative As Boolean) As Int64
      Get
        ' This overload mirrors F35_StudiA but reads F35_StudiBColumn.
        Return Me.GetFieldlong(Me(dtIVA_011.F35_StudiBColumn), dtIVA_011.F35_StudiBColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F35_StudiB() As Int64
      Get
        Return Me.GetFieldlong(Me(dtIVA_011.F35_StudiBColumn), dtIVA_011.F35_StudiBColumn.ColumnName, False)
      End Get
      Set(ByVal value As Int64)
        Me.SetField(Me(dtIVA_011.F35_StudiBColumn), value, dtIVA_011.F35_StudiBColumn.ColumnName)
      End Set
    End Property
    Public Property BarNoVG() As String
      Get
        ' BarNoVG and AttPrev close the row as plain String columns with the same GetFieldString
        ' and SetField pairing.
        Return Me.GetFieldString(Me(dtIVA_011.BarNoVGColumn), dtIVA_011.BarNoVGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_011.BarNoVGColumn), value, dtIVA_011.BarNoVGColumn.ColumnName)
      End Set
    End Property
    Public Property AttPrev() As String
      Get
        ' Like the other string accessors, this passes the raw cell and the column name to
        ' GetFieldString, which alone decides the returned text.
        Return Me.GetFieldString(Me(dtIVA_011.AttPrevColumn), dtIVA_011.AttPrevColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        Me.SetField(Me(dtIVA_011.AttPrevColumn), value, dtIVA_011.AttPrevColumn.ColumnName)
      End Set
    End Property
  End Class
End Class
