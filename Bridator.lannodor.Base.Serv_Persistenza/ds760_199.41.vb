' Extends the partial dataset ds760_199 with typed get and set properties on its row class, so
' callers read and write each column of the 760_199 table by property instead of by raw DataRow
' indexing. Every getter takes the column's current value through the DataRow indexer and hands
' it, with the column's name, to a typed DataRowBase helper (GetFieldShort, GetFieldlong or
' GetFieldString). Every setter passes the new value and the same name to SetField. Long columns
' also get a read-only overload taking bolNegative, and the parameterless getter is in effect that
' overload called with False. All column objects are looked up on dt760_199, so that table must
' define each column used here.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' Short-typed columns (this one, S421NumRata and Filler22) go through GetFieldShort, which
        ''' takes no bolNegative flag, so they have no read-only overload.
        ''' </summary>
        Public Property S421Tipo() As Short
            Get
                ' Me(column) is the DataRow indexer keyed by the DataColumn object; the column
                ' name is passed separately, so the helper receives both the raw value and the
                ' name.
                Return GetFieldShort(Me(dt760_199.S421TipoColumn), dt760_199.S421TipoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Writing through SetField keeps every property's stores on one path in
                ' DataRowBase; changing how values are stored means changing SetField, not each
                ' setter.
                SetField(Me(dt760_199.S421TipoColumn), Value, dt760_199.S421TipoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long amounts come in pairs: this read-write property and a read-only overload of the
        ''' same name taking bolNegative. Assignment can only target this parameterless form,
        ''' because the overload has no setter.
        ''' </summary>
        Public Property S421SpesaSost() As Long
            Get
                ' False is the fixed bolNegative argument here, so reading S421SpesaSost gives the
                ' same result as reading S421SpesaSost(False).
                Return GetFieldlong(Me(dt760_199.S421SpesaSostColumn), dt760_199.S421SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S421SpesaSostColumn), Value, dt760_199.S421SpesaSostColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged to GetFieldlong; its effect on the returned value is
        ''' decided there, not in this row class.
        ''' </summary>
        Public ReadOnly Property S421SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S421SpesaSostColumn), dt760_199.S421SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String columns use GetFieldString and, like the Short ones, have no flagged overload.
        ''' </summary>
        Public Property S421CodFis() As String
            Get
                Return GetFieldString(Me(dt760_199.S421CodFisColumn), dt760_199.S421CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S421CodFisColumn), Value, dt760_199.S421CodFisColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same pair pattern as S421SpesaSost, bound to S421DetrazioneColumn. In each accessor the
        ''' getter, the setter and the overload must all name the same column object, or a read and
        ''' a write would touch different fields.
        ''' </summary>
        Public Property S421Detrazione() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S421DetrazioneColumn), dt760_199.S421DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S421DetrazioneColumn), Value, dt760_199.S421DetrazioneColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S421Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S421DetrazioneColumn), dt760_199.S421DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Typed Short like S421Tipo, so only values from -32768 to 32767 can be assigned through
        ''' this property.
        ''' </summary>
        Public Property S421NumRata() As Short
            Get
                Return GetFieldShort(Me(dt760_199.S421NumRataColumn), dt760_199.S421NumRataColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.S421NumRataColumn), Value, dt760_199.S421NumRataColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Long pair for S421ImpRata. A caller can ask GetFieldlong for the flagged form, for
        ''' example S421ImpRata(True), while the plain read always passes False.
        ''' </summary>
        Public Property S421ImpRata() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S421ImpRataColumn), dt760_199.S421ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S421ImpRataColumn), Value, dt760_199.S421ImpRataColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S421ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S421ImpRataColumn), dt760_199.S421ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S422 has no suffix after its code, unlike the S421 group, but it follows the same Long
        ''' pair pattern.
        ''' </summary>
        Public Property S422() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S422Column), dt760_199.S422Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S422Column), Value, dt760_199.S422Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S422(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S422Column), dt760_199.S422Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S430 is stored and returned as String, and no numeric conversion happens in this class.
        ''' </summary>
        Public Property S430() As String
            Get
                Return GetFieldString(Me(dt760_199.S430Column), dt760_199.S430Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S430Column), Value, dt760_199.S430Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Filler columns are mapped like any other field, with the same Long pair, so they can be
        ''' read and written even though nothing here gives them a meaning.
        ''' </summary>
        Public Property Filler19() As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler19Column), dt760_199.Filler19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.Filler19Column), Value, dt760_199.Filler19Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler19Column), dt760_199.Filler19Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Filler20() As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler20Column), dt760_199.Filler20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.Filler20Column), Value, dt760_199.Filler20Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler20Column), dt760_199.Filler20Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S460 and S461 groups have the same shape: a String code, a String year and a Long
        ''' amount with its flagged overload.
        ''' </summary>
        Public Property S460CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_199.S460CodTribColumn), dt760_199.S460CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S460CodTribColumn), Value, dt760_199.S460CodTribColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Anno is typed String, so a caller that needs a number must convert it. Nothing here
        ''' checks its format or its length.
        ''' </summary>
        Public Property S460Anno() As String
            Get
                Return GetFieldString(Me(dt760_199.S460AnnoColumn), dt760_199.S460AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S460AnnoColumn), Value, dt760_199.S460AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-write amount always reads with bolNegative False, and the overload below is the
        ''' only way to pass True.
        ''' </summary>
        Public Property S460Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S460ImportoColumn), dt760_199.S460ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S460ImportoColumn), Value, dt760_199.S460ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S460Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S460ImportoColumn), dt760_199.S460ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Mirrors S460CodTrib on its own column. The two groups share no state, so setting one
        ''' leaves the other unchanged.
        ''' </summary>
        Public Property S461CodTrib() As String
            Get
                Return GetFieldString(Me(dt760_199.S461CodTribColumn), dt760_199.S461CodTribColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S461CodTribColumn), Value, dt760_199.S461CodTribColumn.ColumnName)
            End Set
        End Property
        Public Property S461Anno() As String
            Get
                Return GetFieldString(Me(dt760_199.S461AnnoColumn), dt760_199.S461AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S461AnnoColumn), Value, dt760_199.S461AnnoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same Long pair as S460Importo, bound to S461ImportoColumn.
        ''' </summary>
        Public Property S461Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S461ImportoColumn), dt760_199.S461ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S461ImportoColumn), Value, dt760_199.S461ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S461Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S461ImportoColumn), dt760_199.S461ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S462 and S470 are single Long columns with no code or year beside them, each with its
        ''' own flagged overload.
        ''' </summary>
        Public Property S462() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S462Column), dt760_199.S462Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S462Column), Value, dt760_199.S462Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S462(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S462Column), dt760_199.S462Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S470() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S470Column), dt760_199.S470Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S470Column), Value, dt760_199.S470Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S470(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S470Column), dt760_199.S470Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler21 is a Long pair like Filler19 and Filler20.
        ''' </summary>
        Public Property Filler21() As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler21Column), dt760_199.Filler21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.Filler21Column), Value, dt760_199.Filler21Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Filler21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler21Column), dt760_199.Filler21Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Filler22 is the only Filler typed Short, so unlike Filler19, 20, 21 and 23 it has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property Filler22() As Short
            Get
                Return GetFieldShort(Me(dt760_199.Filler22Column), dt760_199.Filler22Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_199.Filler22Column), Value, dt760_199.Filler22Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The S480 group exposes only this amount column, as a Long pair.
        ''' </summary>
        Public Property S480Importo() As Long
            Get
                Return GetFieldlong(Me(dt760_199.S480ImportoColumn), dt760_199.S480ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.S480ImportoColumn), Value, dt760_199.S480ImportoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S480Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S480ImportoColumn), dt760_199.S480ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S490 is a String column read through GetFieldString, so it has no overload.
        ''' </summary>
        Public Property S490() As String
            Get
                Return GetFieldString(Me(dt760_199.S490Column), dt760_199.S490Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_199.S490Column), Value, dt760_199.S490Column.ColumnName)
            End Set
        End Property
        Public Property Filler23() As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler23Column), dt760_199.Filler23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_199.Filler23Column), Value, dt760_199.Filler23Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last overload in the row. A new Long column added to dt760_199 matches the
        ''' rest of the row only if it gets both a read-write property and a flagged read-only
        ''' overload like this one.
        ''' </summary>
        Public ReadOnly Property Filler23(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.Filler23Column), dt760_199.Filler23Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
