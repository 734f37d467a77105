' Exposes the columns of one table in this dataset as typed properties on its row class, so
' callers read and write fields by name instead of indexing the row. Every getter reads the raw
' cell through the row's default indexer and passes it, with the column's name, to a typed helper
' inherited from DataRowBase: GetFieldlong for Long columns, GetFieldShort for Short ones and
' GetFieldString for String ones. Every setter goes through the single inherited SetField with the
' cell, the new value and the column name, so any conversion or change tracking is handled in the
' base class and not here. Column objects are looked up through dt760_199, so that table member
' must be set up before any property is touched. Each Long column also has a read-only overload
' taking bolNegative, which is forwarded to GetFieldlong; the parameterless getter makes the same
' call with False.
Partial Public Class ds760_199
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    'STD+
    Public Partial Class _760_199Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " NOT NULLABLE PUBLIC PROPERTIES"
#End Region 'STD- NOT NULLABLE PUBLIC PROPERTIES

#Region " NULLABLE PUBLIC PROPERTIES"


#Region " S294PerPrec3(Column) "

        ''' <summary>
        ''' Reading this property gives the same result as S294PerPrec3(False), because the getter
        ''' hard-codes False as the third GetFieldlong argument. Assignments are only possible
        ''' through this parameterless form.
        ''' </summary>
        Public Property S294PerPrec3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S294PerPrec3Column), dt760_199.S294PerPrec3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The column name is passed next to the cell so SetField receives both the target
                ' and its label; renaming the column in dt760_199 changes both together, since
                ' neither is a literal here.
                MyBase.SetField(Me(dt760_199.S294PerPrec3Column), Value, dt760_199.S294PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload: the caller picks the flag that GetFieldlong receives. It has no
        ''' setter, so a value read with True cannot be written back through this overload.
        ''' </summary>
        Public ReadOnly Property S294PerPrec3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S294PerPrec3Column), dt760_199.S294PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S294PerPrec2(Column) "

        ''' <summary>
        ''' Same pattern as S294PerPrec3: a read/write Long property whose getter passes False,
        ''' paired with a read-only overload that forwards the caller's flag.
        ''' </summary>
        Public Property S294PerPrec2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S294PerPrec2Column), dt760_199.S294PerPrec2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S294PerPrec2Column), Value, dt760_199.S294PerPrec2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overloads are told apart only by the Boolean argument, so S294PerPrec2 with no argument
        ''' and S294PerPrec2(False) end in identical GetFieldlong calls.
        ''' </summary>
        Public ReadOnly Property S294PerPrec2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S294PerPrec2Column), dt760_199.S294PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S294PerPrec1(Column) "

        ''' <summary>
        ''' Third Long column of the S294 group; keep the getter, setter and overload pointing at
        ''' the same S294PerPrec1Column, or a read and a write will touch different cells.
        ''' </summary>
        Public Property S294PerPrec1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S294PerPrec1Column), dt760_199.S294PerPrec1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S294PerPrec1Column), Value, dt760_199.S294PerPrec1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is forwarded unchanged; this property adds no handling of its own around the
        ''' GetFieldlong result.
        ''' </summary>
        Public ReadOnly Property S294PerPrec1(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S294PerPrec1Column), dt760_199.S294PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S295PerPrec3(Column) "

        ''' <summary>
        ''' First of the S295 Long columns. Like the S294 group, the getter always uses False and
        ''' the setter stores the value through SetField without checking its sign.
        ''' </summary>
        Public Property S295PerPrec3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PerPrec3Column), dt760_199.S295PerPrec3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S295PerPrec3Column), Value, dt760_199.S295PerPrec3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need the GetFieldlong behaviour selected by True must use this overload,
        ''' because the plain property cannot pass it.
        ''' </summary>
        Public ReadOnly Property S295PerPrec3(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PerPrec3Column), dt760_199.S295PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S295PerPrec2(Column) "

        ''' <summary>
        ''' Long column with the usual pair: a writable property fixed to False and a read-only
        ''' variant that takes the flag.
        ''' </summary>
        Public Property S295PerPrec2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PerPrec2Column), dt760_199.S295PerPrec2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S295PerPrec2Column), Value, dt760_199.S295PerPrec2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S295PerPrec2(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PerPrec2Column), dt760_199.S295PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S295PerPrec(Column) "

        ''' <summary>
        ''' This column has no numeric suffix, unlike its neighbours S295PerPrec2 and S295PerPrec3;
        ''' it maps to its own S295PerPrecColumn and does not alias either of them.
        ''' </summary>
        Public Property S295PerPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PerPrecColumn), dt760_199.S295PerPrecColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S295PerPrecColumn), Value, dt760_199.S295PerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative to GetFieldlong for S295PerPrecColumn; returns Long like every
        ''' other overload in this class.
        ''' </summary>
        Public ReadOnly Property S295PerPrec(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PerPrecColumn), dt760_199.S295PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S295Periodo(Column) "

        ''' <summary>
        ''' Last S294/S295 Long column. It is read and written through the same helpers as the
        ''' PerPrec columns, so no special handling applies.
        ''' </summary>
        Public Property S295Periodo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PeriodoColumn), dt760_199.S295PeriodoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S295PeriodoColumn), Value, dt760_199.S295PeriodoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S295Periodo(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S295PeriodoColumn), dt760_199.S295PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S401CodAiuto(Column) "

        ''' <summary>
        ''' String column read through GetFieldString, which takes only the cell and the name.
        ''' Because there is no flag to pass, String properties have no read-only overload.
        ''' </summary>
        Public Property S401CodAiuto() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401CodAiutoColumn), dt760_199.S401CodAiutoColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401CodAiutoColumn), Value, dt760_199.S401CodAiutoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Quadro(Column) "

        ''' <summary>
        ''' Short column. GetFieldShort, like the String helper, takes no flag, so this property has
        ''' a single form.
        ''' </summary>
        Public Property S401Quadro() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401QuadroColumn), dt760_199.S401QuadroColumn.ColumnName)
            End Get
            Set(Value As Short)
                ' Value is already a Short here; anything outside -32768 to 32767 fails when the
                ' caller converts it, before SetField is reached.
                MyBase.SetField(Me(dt760_199.S401QuadroColumn), Value, dt760_199.S401QuadroColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401TipoNorma(Column) "

        Public Property S401TipoNorma() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401TipoNormaColumn), dt760_199.S401TipoNormaColumn.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt760_199.S401TipoNormaColumn), Value, dt760_199.S401TipoNormaColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Anno(Column) "

        ''' <summary>
        ''' Kept as a String, so this property does no numeric parsing or range check; what is
        ''' stored is whatever the caller assigns and SetField accepts.
        ''' </summary>
        Public Property S401Anno() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401AnnoColumn), dt760_199.S401AnnoColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401AnnoColumn), Value, dt760_199.S401AnnoColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Numero(Column) "

        ''' <summary>
        ''' String column with the plain get/set pair; both sides use S401NumeroColumn.
        ''' </summary>
        Public Property S401Numero() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401NumeroColumn), dt760_199.S401NumeroColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401NumeroColumn), Value, dt760_199.S401NumeroColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Articolo(Column) "

        ''' <summary>
        ''' Same shape as S401Numero: GetFieldString to read, SetField to write, no overload.
        ''' </summary>
        Public Property S401Articolo() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401ArticoloColumn), dt760_199.S401ArticoloColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401ArticoloColumn), Value, dt760_199.S401ArticoloColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Estensione(Column) "

        ''' <summary>
        ''' Short column; the read goes through GetFieldShort and the write passes the Short value
        ''' straight to SetField.
        ''' </summary>
        Public Property S401Estensione() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401EstensioneColumn), dt760_199.S401EstensioneColumn.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt760_199.S401EstensioneColumn), Value, dt760_199.S401EstensioneColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Comma_Num(Column) "

        ''' <summary>
        ''' Stored as a String even though a numeric name could suggest otherwise, so leading zeros
        ''' or letters are not removed here.
        ''' </summary>
        Public Property S401Comma_Num() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401Comma_NumColumn), dt760_199.S401Comma_NumColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401Comma_NumColumn), Value, dt760_199.S401Comma_NumColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Comma_Est(Column) "

        ''' <summary>
        ''' Short column that pairs with the String S401Comma_Num and S401Comma_Let; each keeps its
        ''' own type and column.
        ''' </summary>
        Public Property S401Comma_Est() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401Comma_EstColumn), dt760_199.S401Comma_EstColumn.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt760_199.S401Comma_EstColumn), Value, dt760_199.S401Comma_EstColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Comma_Let(Column) "

        ''' <summary>
        ''' String column; the getter and setter share S401Comma_LetColumn.
        ''' </summary>
        Public Property S401Comma_Let() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401Comma_LetColumn), dt760_199.S401Comma_LetColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401Comma_LetColumn), Value, dt760_199.S401Comma_LetColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401CodCar(Column) "

        ''' <summary>
        ''' String column with no conversion in this class; any trimming or formatting is left to
        ''' the base helpers.
        ''' </summary>
        Public Property S401CodCar() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401CodCarColumn), dt760_199.S401CodCarColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401CodCarColumn), Value, dt760_199.S401CodCarColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401CodForGiu(Column) "

        Public Property S401CodForGiu() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401CodForGiuColumn), dt760_199.S401CodForGiuColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401CodForGiuColumn), Value, dt760_199.S401CodForGiuColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401DimImpresa(Column) "

        ''' <summary>
        ''' Short column read through GetFieldShort; no overload.
        ''' </summary>
        Public Property S401DimImpresa() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401DimImpresaColumn), dt760_199.S401DimImpresaColumn.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt760_199.S401DimImpresaColumn), Value, dt760_199.S401DimImpresaColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401CodAtt(Column) "

        ''' <summary>
        ''' String column, read and written through the generic helpers.
        ''' </summary>
        Public Property S401CodAtt() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401CodAttColumn), dt760_199.S401CodAttColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401CodAttColumn), Value, dt760_199.S401CodAttColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Settore(Column) "

        Public Property S401Settore() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401SettoreColumn), dt760_199.S401SettoreColumn.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt760_199.S401SettoreColumn), Value, dt760_199.S401SettoreColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401TipoSIEG(Column) "

        ''' <summary>
        ''' Short column; Value is passed to SetField as received.
        ''' </summary>
        Public Property S401TipoSIEG() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt760_199.S401TipoSIEGColumn), dt760_199.S401TipoSIEGColumn.ColumnName)
            End Get
            Set(Value As Short)
                MyBase.SetField(Me(dt760_199.S401TipoSIEGColumn), Value, dt760_199.S401TipoSIEGColumn.ColumnName)
            End Set
        End Property

#End Region

#Region " S401Importo(Column) "

        ''' <summary>
        ''' The only S401 column typed Long, and so the only S401 column that gets a bolNegative
        ''' overload; the plain getter passes False.
        ''' </summary>
        Public Property S401Importo() As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S401ImportoColumn), dt760_199.S401ImportoColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                MyBase.SetField(Me(dt760_199.S401ImportoColumn), Value, dt760_199.S401ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Lets callers pass the flag to GetFieldlong for S401ImportoColumn; read-only, like every
        ''' other overload here.
        ''' </summary>
        Public ReadOnly Property S401Importo(bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dt760_199.S401ImportoColumn), dt760_199.S401ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

#End Region

#Region " S401DataIni(Column) "

        ''' <summary>
        ''' Stored as a String, so no date parsing or validation happens in this property; callers
        ''' must convert it themselves.
        ''' </summary>
        Public Property S401DataIni() As String
            Get
                Return MyBase.GetFieldString(Me(dt760_199.S401DataIniColumn), dt760_199.S401DataIniColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dt760_199.S401DataIniColumn), Value, dt760_199.S401DataIniColumn.ColumnName)
            End Set
        End Property

#End Region

#End Region 'STD- NULLABLE PUBLIC PROPERTIES 

    End Class
End Class
