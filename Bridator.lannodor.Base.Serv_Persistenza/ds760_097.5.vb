' Typed row accessors for the ds760_097 data set: each property of the nested _760_097Row reads or
' writes one column of the row. The column object and its name come from the table reached through
' dt760_097. Reads go through the type-specific helpers of DataRowBase (GetFieldlong, GetFieldDec,
' GetFieldShort, GetFieldString), and every write goes through SetField, so conversion and change
' handling stay in the base class. Long and Decimal columns also get a read-only overload that
' passes a bolNegative flag to the read helper, while Short and String columns have no such
' overload.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_097
  Inherits DataSetBase

#Region "DataRow"

Partial Public Class _760_097Row
        Inherits DataRowBase

    ''' <summary>
    ''' Getter and setter both index the row with the column object, so the value used is the one
    ''' this row holds for ContrCO2_95Column. The column's name is passed alongside it as a separate
    ''' argument.
    ''' </summary>
    Public Property ContrCO2_95() As Long
      Get
        ' The fixed False makes this getter identical to ContrCO2_95(False), since both call
        ' GetFieldlong with the same column value and name and differ only in that flag.
        Return Me.GetFieldlong(Me(Me.dt760_097.ContrCO2_95Column), Me.dt760_097.ContrCO2_95Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField receives the value currently stored in the column first and the new Value
        ' second, so the base class gets both the old and the new contents of the field.
        Me.SetField(Me(Me.dt760_097.ContrCO2_95Column), Value, Me.dt760_097.ContrCO2_95Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Overloaded by parameter list and ReadOnly, so an assignment like row.ContrCO2_95 = x binds
    ''' to the parameterless property above, while row.ContrCO2_95(True) reads the same column with
    ''' the flag switched on.
    ''' </summary>
    Public ReadOnly Property ContrCO2_95(ByVal bolNegative As Boolean) As Long
      Get
        ' bolNegative is forwarded unchanged, so its effect on the returned Long is decided inside
        ' GetFieldlong and not here.
        Return Me.GetFieldlong(Me(Me.dt760_097.ContrCO2_95Column), Me.dt760_097.ContrCO2_95Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pattern on ContrCO2_120Column; the read-only overload below also returns Long, so a
    ''' change to this column's type has to be applied to both.
    ''' </summary>
    Public Property ContrCO2_120() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_097.ContrCO2_120Column), Me.dt760_097.ContrCO2_120Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_097.ContrCO2_120Column), Value, Me.dt760_097.ContrCO2_120Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Reads ContrCO2_120Column again through GetFieldlong, so with the flag False it returns what
    ''' the parameterless getter returns.
    ''' </summary>
    Public ReadOnly Property ContrCO2_120(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_097.ContrCO2_120Column), Me.dt760_097.ContrCO2_120Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Decimal columns use GetFieldDec, and because Value is typed Decimal, callers assigning
    ''' Integer or Long values get a widening conversion before SetField is reached.
    ''' </summary>
    Public Property CreA9I() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA9IColumn), Me.dt760_097.CreA9IColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreA9IColumn), Value, Me.dt760_097.CreA9IColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Flag variant for CreA9IColumn; the CreA9, CreA3 and CreB4 groups repeat this pairing of a
    ''' read/write property with a read-only overload, one column each.
    ''' </summary>
    Public ReadOnly Property CreA9I(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA9IColumn), Me.dt760_097.CreA9IColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreA9II() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA9IIColumn), Me.dt760_097.CreA9IIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreA9IIColumn), Value, Me.dt760_097.CreA9IIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreA9II(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA9IIColumn), Me.dt760_097.CreA9IIColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreA9III() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA9IIIColumn), Me.dt760_097.CreA9IIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreA9IIIColumn), Value, Me.dt760_097.CreA9IIIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreA9III(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA9IIIColumn), Me.dt760_097.CreA9IIIColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Each property names its column twice, once to fetch the value and once for ColumnName, so a
    ''' copied block needs both references changed together or it will read one column under
    ''' another's name.
    ''' </summary>
    Public Property CreA3I() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA3IColumn), Me.dt760_097.CreA3IColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreA3IColumn), Value, Me.dt760_097.CreA3IColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreA3I(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA3IColumn), Me.dt760_097.CreA3IColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreA3II() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA3IIColumn), Me.dt760_097.CreA3IIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreA3IIColumn), Value, Me.dt760_097.CreA3IIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreA3II(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA3IIColumn), Me.dt760_097.CreA3IIColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreA3III() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA3IIIColumn), Me.dt760_097.CreA3IIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreA3IIIColumn), Value, Me.dt760_097.CreA3IIIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreA3III(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreA3IIIColumn), Me.dt760_097.CreA3IIIColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' String columns are read with GetFieldString, which takes only the value and the column name,
    ''' so AnnoPersAltQua and the other String properties have no bolNegative overload.
    ''' </summary>
    Public Property AnnoPersAltQua() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_097.AnnoPersAltQuaColumn), Me.dt760_097.AnnoPersAltQuaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_097.AnnoPersAltQuaColumn), Value, Me.dt760_097.AnnoPersAltQuaColumn.ColumnName)
      End Set
    End Property

    Public Property AnnoSosCos() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_097.AnnoSosCosColumn), Me.dt760_097.AnnoSosCosColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_097.AnnoSosCosColumn), Value, Me.dt760_097.AnnoSosCosColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' TrasfF24_4 is the third Long column and has the same plain getter, setter and flagged
    ''' overload as the two ContrCO2 properties.
    ''' </summary>
    Public Property TrasfF24_4() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_4Column), Me.dt760_097.TrasfF24_4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_097.TrasfF24_4Column), Value, Me.dt760_097.TrasfF24_4Column.ColumnName)
      End Set
    End Property

    Public ReadOnly Property TrasfF24_4(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_097.TrasfF24_4Column), Me.dt760_097.TrasfF24_4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Properties here are not grouped by type; each one refers to its own column directly and none
    ''' depends on another, so their order changes nothing.
    ''' </summary>
    Public Property AnnoPresIst() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_097.AnnoPresIstColumn), Me.dt760_097.AnnoPresIstColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_097.AnnoPresIstColumn), Value, Me.dt760_097.AnnoPresIstColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' CreB4I, CreB4II and CreB4III mirror the CreA9 and CreA3 groups, each pairing a Decimal
    ''' read/write property with a read-only flagged overload.
    ''' </summary>
    Public Property CreB4I() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreB4IColumn), Me.dt760_097.CreB4IColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreB4IColumn), Value, Me.dt760_097.CreB4IColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreB4I(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreB4IColumn), Me.dt760_097.CreB4IColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreB4II() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreB4IIColumn), Me.dt760_097.CreB4IIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreB4IIColumn), Value, Me.dt760_097.CreB4IIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreB4II(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreB4IIColumn), Me.dt760_097.CreB4IIColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property CreB4III() As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreB4IIIColumn), Me.dt760_097.CreB4IIIColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me(Me.dt760_097.CreB4IIIColumn), Value, Me.dt760_097.CreB4IIIColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property CreB4III(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me(Me.dt760_097.CreB4IIIColumn), Me.dt760_097.CreB4IIIColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' AnnoInv is stored and returned as a String; nothing here parses or checks its contents.
    ''' </summary>
    Public Property AnnoInv() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_097.AnnoInvColumn), Me.dt760_097.AnnoInvColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_097.AnnoInvColumn), Value, Me.dt760_097.AnnoInvColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Short columns are read through GetFieldShort with no flag argument, and none of the six
    ''' CalCre properties has a read-only overload, unlike the Decimal Cre properties.
    ''' </summary>
    Public Property CalCreA9I() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_097.CalCreA9IColumn), Me.dt760_097.CalCreA9IColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        ' A value wider than Short must be converted into Value before SetField runs, so an
        ' out-of-range number fails in that conversion and SetField never sees it.
        Me.SetField(Me(Me.dt760_097.CalCreA9IColumn), Value, Me.dt760_097.CalCreA9IColumn.ColumnName)
      End Set
    End Property

    Public Property CalCreA9II() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_097.CalCreA9IIColumn), Me.dt760_097.CalCreA9IIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_097.CalCreA9IIColumn), Value, Me.dt760_097.CalCreA9IIColumn.ColumnName)
      End Set
    End Property

    Public Property CalCreA9III() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_097.CalCreA9IIIColumn), Me.dt760_097.CalCreA9IIIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_097.CalCreA9IIIColumn), Value, Me.dt760_097.CalCreA9IIIColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' CalCreA3I through CalCreA3III repeat the CalCreA9 properties on their own columns.
    ''' </summary>
    Public Property CalCreA3I() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_097.CalCreA3IColumn), Me.dt760_097.CalCreA3IColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_097.CalCreA3IColumn), Value, Me.dt760_097.CalCreA3IColumn.ColumnName)
      End Set
    End Property

    Public Property CalCreA3II() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_097.CalCreA3IIColumn), Me.dt760_097.CalCreA3IIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_097.CalCreA3IIColumn), Value, Me.dt760_097.CalCreA3IIColumn.ColumnName)
      End Set
    End Property

    Public Property CalCreA3III() As Short
      Get
        Return Me.GetFieldShort(Me(Me.dt760_097.CalCreA3IIIColumn), Me.dt760_097.CalCreA3IIIColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Me(Me.dt760_097.CalCreA3IIIColumn), Value, Me.dt760_097.CalCreA3IIIColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' AnnoCompC2 follows the String pattern, reading with GetFieldString and writing with
    ''' SetField.
    ''' </summary>
    Public Property AnnoCompC2() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_097.AnnoCompC2Column), Me.dt760_097.AnnoCompC2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' As in every setter here, the column object is used twice: once to read the current value
        ' handed to SetField and once for its ColumnName.
        Me.SetField(Me(Me.dt760_097.AnnoCompC2Column), Value, Me.dt760_097.AnnoCompC2Column.ColumnName)
      End Set
    End Property

  End Class
#End Region

End Class
