' Typed access layer over a dataset derived from DataSetBase, whose nested row class _760_178Row
' exposes each column of the dt760_178 table as a strongly typed property. Every getter looks up
' the column object on dt760_178, reads the row's cell through Me.Item(column) and hands that cell
' plus the column name to a base-class reader chosen by type: GetFieldlong, GetFieldShort or
' GetFieldString. Every setter passes the current cell, the new value and the column name to the
' generic SetField(Of T) of the base row class, so conversion and storage are left to the base
' classes. Long columns also get a read-only overload taking a Boolean that is forwarded to
' GetFieldlong, while their plain getter always forwards False.
Partial Public Class ds760_178
  Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase


#Region " CUSTOM CONSTRAINTS TYPED DATAROW "
  Partial Public Class _760_178Row
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
#Region " TYPED PROPERTIES "
    ''' <summary>
    ''' S293PerPrec3 is one of the Long columns and, like every Long property here, is paired with a
    ''' ReadOnly overload of the same name that takes a Boolean. VB picks between them by whether an
    ''' argument is supplied, so row.S293PerPrec3 resolves to this property and
    ''' row.S293PerPrec3(True) resolves to the overload.
    ''' </summary>
    Public Property S293PerPrec3() As Long
      Get
        ' The column object is taken from dt760_178 twice, once to index the row through Me.Item
        ' and once for its ColumnName, so both arguments refer to the same column. The literal
        ' False makes this getter return exactly what S293PerPrec3(False) would.
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPrec3Column), Me.dt760_178.S293PerPrec3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The current cell is read first and passed ahead of the new Value, so SetField receives
        ' the old content, the new content and the column name together. The type argument Of Long
        ' matches the Long that the getter reads back through GetFieldlong.
        Me.SetField(Of Long)(Me.Item(Me.dt760_178.S293PerPrec3Column), Value, Me.dt760_178.S293PerPrec3Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload is read-only because it only varies how the stored value is read, and all
    ''' writes go through the parameterless property. The flag is not interpreted here; it is passed
    ''' unchanged as the third argument of GetFieldlong.
    ''' </summary>
    Public ReadOnly Property S293PerPrec3(ByVal bolNegative As Boolean) As Long

      Get
        ' This reads the same column and cell as the parameterless getter, and only the third
        ' argument differs. For a given row the two results can therefore differ only through what
        ' GetFieldlong does with bolNegative.
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPrec3Column), Me.dt760_178.S293PerPrec3Column.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' S293PerPrec2, S293PerPrec1 and S293PerPres repeat the S293PerPrec3 pattern column for
    ''' column. When adding another Long column, the read/write property and its Boolean overload
    ''' must name the same ...Column member in every place, or the getter and setter would touch
    ''' different cells.
    ''' </summary>
    Public Property S293PerPrec2() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPrec2Column), Me.dt760_178.S293PerPrec2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Of Long)(Me.Item(Me.dt760_178.S293PerPrec2Column), Value, Me.dt760_178.S293PerPrec2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S293PerPrec2(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPrec2Column), Me.dt760_178.S293PerPrec2Column.ColumnName, bolNegative)
      End Get

    End Property
    Public Property S293PerPrec1() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPrec1Column), Me.dt760_178.S293PerPrec1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Of Long)(Me.Item(Me.dt760_178.S293PerPrec1Column), Value, Me.dt760_178.S293PerPrec1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S293PerPrec1(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPrec1Column), Me.dt760_178.S293PerPrec1Column.ColumnName, bolNegative)
      End Get

    End Property
    Public Property S293PerPres() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPresColumn), Me.dt760_178.S293PerPresColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Of Long)(Me.Item(Me.dt760_178.S293PerPresColumn), Value, Me.dt760_178.S293PerPresColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property S293PerPres(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S293PerPresColumn), Me.dt760_178.S293PerPresColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' String columns have a single read/write property and no Boolean overload. GetFieldString
    ''' takes only the cell and the column name, so any handling of an empty or missing cell is left
    ''' to the base row class.
    ''' </summary>
    Public Property S401CodAiuto() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401CodAiutoColumn), Me.dt760_178.S401CodAiutoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401CodAiutoColumn), Value, Me.dt760_178.S401CodAiutoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Short columns follow the String pattern, using GetFieldShort and SetField(Of Short), and
    ''' also have no Boolean overload, so only the Long properties accept that flag.
    ''' </summary>
    Public Property S401Quadro() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401QuadroColumn), Me.dt760_178.S401QuadroColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401QuadroColumn), Value, Me.dt760_178.S401QuadroColumn.ColumnName)
      End Set
    End Property
    Public Property S401TipoNorma() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401TipoNormaColumn), Me.dt760_178.S401TipoNormaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401TipoNormaColumn), Value, Me.dt760_178.S401TipoNormaColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' S401Anno is typed String rather than a number, so it is read with GetFieldString and stored
    ''' as text. Comparing or sorting it numerically needs an explicit conversion by the caller.
    ''' </summary>
    Public Property S401Anno() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401AnnoColumn), Me.dt760_178.S401AnnoColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401AnnoColumn), Value, Me.dt760_178.S401AnnoColumn.ColumnName)
      End Set
    End Property
    Public Property S401Numero() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401NumeroColumn), Me.dt760_178.S401NumeroColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401NumeroColumn), Value, Me.dt760_178.S401NumeroColumn.ColumnName)
      End Set
    End Property
    Public Property S401Articolo() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401ArticoloColumn), Me.dt760_178.S401ArticoloColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401ArticoloColumn), Value, Me.dt760_178.S401ArticoloColumn.ColumnName)
      End Set
    End Property
    Public Property S401Estensione() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401EstensioneColumn), Me.dt760_178.S401EstensioneColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401EstensioneColumn), Value, Me.dt760_178.S401EstensioneColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' S401Comma_Num, S401Comma_Est and S401Comma_Let are three separate columns of different types
    ''' (String, Short, String), each mapped on its own. Setting one of them leaves the other two
    ''' untouched.
    ''' </summary>
    Public Property S401Comma_Num() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401Comma_NumColumn), Me.dt760_178.S401Comma_NumColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401Comma_NumColumn), Value, Me.dt760_178.S401Comma_NumColumn.ColumnName)
      End Set
    End Property
    Public Property S401Comma_Est() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401Comma_EstColumn), Me.dt760_178.S401Comma_EstColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401Comma_EstColumn), Value, Me.dt760_178.S401Comma_EstColumn.ColumnName)
      End Set
    End Property
    Public Property S401Comma_Let() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401Comma_LetColumn), Me.dt760_178.S401Comma_LetColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401Comma_LetColumn), Value, Me.dt760_178.S401Comma_LetColumn.ColumnName)
      End Set
    End Property
    Public Property S401CodCar() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401CodCarColumn), Me.dt760_178.S401CodCarColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401CodCarColumn), Value, Me.dt760_178.S401CodCarColumn.ColumnName)
      End Set
    End Property
    Public Property S401CodForGiu() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401CodForGiuColumn), Me.dt760_178.S401CodForGiuColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401CodForGiuColumn), Value, Me.dt760_178.S401CodForGiuColumn.ColumnName)
      End Set
    End Property
    Public Property S401DimImpresa() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401DimImpresaColumn), Me.dt760_178.S401DimImpresaColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401DimImpresaColumn), Value, Me.dt760_178.S401DimImpresaColumn.ColumnName)
      End Set
    End Property
    Public Property S401CodAtt() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401CodAttColumn), Me.dt760_178.S401CodAttColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401CodAttColumn), Value, Me.dt760_178.S401CodAttColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' S401Settore and S401TipoSIEG are independent Short columns. The class enforces no relation
    ''' between their values, or between any columns, because each setter writes exactly one cell.
    ''' </summary>
    Public Property S401Settore() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401SettoreColumn), Me.dt760_178.S401SettoreColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401SettoreColumn), Value, Me.dt760_178.S401SettoreColumn.ColumnName)
      End Set
    End Property
    Public Property S401TipoSIEG() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401TipoSIEGColumn), Me.dt760_178.S401TipoSIEGColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401TipoSIEGColumn), Value, Me.dt760_178.S401TipoSIEGColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Among the S401 columns, only S401Importo and S401CostiAgev are typed Long, so they are the
    ''' only S401 columns that get a Boolean read overload.
    ''' </summary>
    Public Property S401Importo() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S401ImportoColumn), Me.dt760_178.S401ImportoColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Of Long)(Me.Item(Me.dt760_178.S401ImportoColumn), Value, Me.dt760_178.S401ImportoColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This mirrors the S293 overloads: the caller's flag reaches GetFieldlong unchanged. For
    ''' example, row.S401Importo(True) and row.S401Importo(False) read the same cell and differ only
    ''' in that argument.
    ''' </summary>
    Public ReadOnly Property S401Importo(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S401ImportoColumn), Me.dt760_178.S401ImportoColumn.ColumnName, bolNegative)
      End Get

    End Property
    ''' <summary>
    ''' S401DataIni and S401DataFin are held as String, so this class does no date parsing and no
    ''' ordering check between the two. Any such rule has to be enforced by the code that sets them.
    ''' </summary>
    Public Property S401DataIni() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401DataIniColumn), Me.dt760_178.S401DataIniColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401DataIniColumn), Value, Me.dt760_178.S401DataIniColumn.ColumnName)
      End Set
    End Property
    Public Property S401DataFin() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401DataFinColumn), Me.dt760_178.S401DataFinColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401DataFinColumn), Value, Me.dt760_178.S401DataFinColumn.ColumnName)
      End Set
    End Property
    Public Property S401CodRegProg() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401CodRegProgColumn), Me.dt760_178.S401CodRegProgColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401CodRegProgColumn), Value, Me.dt760_178.S401CodRegProgColumn.ColumnName)
      End Set
    End Property
    Public Property S401CodCom() As String
      Get
        Return Me.GetFieldString(Me.Item(Me.dt760_178.S401CodComColumn), Me.dt760_178.S401CodComColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Of String)(Me.Item(Me.dt760_178.S401CodComColumn), Value, Me.dt760_178.S401CodComColumn.ColumnName)
      End Set
    End Property
    Public Property S401TipologiaCosti() As Short
      Get
        Return Me.GetFieldShort(Me.Item(Me.dt760_178.S401TipologiaCostiColumn), Me.dt760_178.S401TipologiaCostiColumn.ColumnName)
      End Get
      Set(ByVal Value As Short)
        Me.SetField(Of Short)(Me.Item(Me.dt760_178.S401TipologiaCostiColumn), Value, Me.dt760_178.S401TipologiaCostiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' S401CostiAgev is the last Long column of the row, and its getter, setter and overload below
    ''' all refer to S401CostiAgevColumn.
    ''' </summary>
    Public Property S401CostiAgev() As Long
      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S401CostiAgevColumn), Me.dt760_178.S401CostiAgevColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Of Long)(Me.Item(Me.dt760_178.S401CostiAgevColumn), Value, Me.dt760_178.S401CostiAgevColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' As with the other overloads, the flag only changes the third argument passed to
    ''' GetFieldlong, and there is no setter that takes it.
    ''' </summary>
    Public ReadOnly Property S401CostiAgev(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me.Item(Me.dt760_178.S401CostiAgevColumn), Me.dt760_178.S401CostiAgevColumn.ColumnName, bolNegative)
      End Get

    End Property
#End Region

  End Class

#End Region

End Class
