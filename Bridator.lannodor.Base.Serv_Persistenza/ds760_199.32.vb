' Typed accessors for one row of the dt760_199 table in the ds760_199 dataset, each property
' mapped to a single column object exposed by dt760_199. Getters pick a base helper by type:
' GetFieldlong, GetFieldShort or GetFieldString. Each getter passes the row's indexed value for
' the column together with the column's name. Setters hand the current value, the new value and
' the name to SetField. Every Long column also gets a read-only overload taking bolNegative, which
' the plain getter fixes at False. The row keeps no state of its own, so every accessor depends on
' dt760_199 exposing its column before the property is used.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' The S144 group holds NumAtti and Minusvalenze for indexes 1 and 2. The plain getter
        ''' always passes False as the third GetFieldlong argument.
        ''' </summary>
        Public Property S144NumAtti1 As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144NumAtti1Column), dt760_199.S144NumAtti1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField gets the row's current value first, then the new value, then the column
                ' name. Keep that positional order when adding columns.
                SetField(Me(dt760_199.S144NumAtti1Column), value, dt760_199.S144NumAtti1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares the column of the property above, and VB tells the two apart by the
        ''' Boolean argument. row.S144NumAtti1 and row.S144NumAtti1(False) make the identical
        ''' GetFieldlong call; only row.S144NumAtti1(True) passes a different flag.
        ''' </summary>
        Public ReadOnly Property S144NumAtti1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144NumAtti1Column), dt760_199.S144NumAtti1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same getter, overload and setter triple as NumAtti1, bound to the Minusvalenze1 column
        ''' instead.
        ''' </summary>
        Public Property S144Minusvalenze1 As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144Minusvalenze1Column), dt760_199.S144Minusvalenze1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S144Minusvalenze1Column), value, dt760_199.S144Minusvalenze1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A read-only overload means a caller can read with either flag value, but writing always
        ''' goes through the unparameterised property.
        ''' </summary>
        Public ReadOnly Property S144Minusvalenze1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144Minusvalenze1Column), dt760_199.S144Minusvalenze1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The index-2 pair below mirrors the index-1 pair column for column.
        ''' </summary>
        Public Property S144NumAtti2 As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144NumAtti2Column), dt760_199.S144NumAtti2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S144NumAtti2Column), value, dt760_199.S144NumAtti2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S144NumAtti2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144NumAtti2Column), dt760_199.S144NumAtti2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S144Minusvalenze2 As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144Minusvalenze2Column), dt760_199.S144Minusvalenze2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S144Minusvalenze2Column), value, dt760_199.S144Minusvalenze2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S144Minusvalenze2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144Minusvalenze2Column), dt760_199.S144Minusvalenze2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Dividendi exists only at index 2, so this row type has no Dividendi1 accessor to keep in
        ''' step with it.
        ''' </summary>
        Public Property S144Dividendi2 As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144Dividendi2Column), dt760_199.S144Dividendi2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S144Dividendi2Column), value, dt760_199.S144Dividendi2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with the other overloads, passing False here gives exactly the same call as the plain
        ''' S144Dividendi2 getter.
        ''' </summary>
        Public ReadOnly Property S144Dividendi2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S144Dividendi2Column), dt760_199.S144Dividendi2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Anno is stored and returned as String through GetFieldString, which takes no flag
        ''' argument, unlike the Long reader.
        ''' </summary>
        Public Property S150Anno As String
            Get
                Return GetFieldString(Me(dt760_199.S150AnnoColumn), dt760_199.S150AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The value goes to SetField unchanged; any format for the year string is left to
                ' the caller and the helper.
                SetField(Me(dt760_199.S150AnnoColumn), value, dt760_199.S150AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Tipo is a Short read through GetFieldShort. Short and String columns get no bolNegative
        ''' overload; only the Long ones do.
        ''' </summary>
        Public Property S150Tipo As Short
            Get
                Return GetFieldShort(Me(dt760_199.S150TipoColumn), dt760_199.S150TipoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S150TipoColumn), value, dt760_199.S150TipoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodFis follows the same String pattern as Anno: a two-argument GetFieldString read and a
        ''' plain SetField write.
        ''' </summary>
        Public Property S150CodFis As String
            Get
                Return GetFieldString(Me(dt760_199.S150CodFisColumn), dt760_199.S150CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_199.S150CodFisColumn), value, dt760_199.S150CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here the S150 amounts repeat the Long triple used by the S144 columns: the plain
        ''' getter with False, the flagged read-only overload and the setter.
        ''' </summary>
        Public Property S150ImpSpesa As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150ImpSpesaColumn), dt760_199.S150ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S150ImpSpesaColumn), value, dt760_199.S150ImpSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S150ImpSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150ImpSpesaColumn), dt760_199.S150ImpSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SpesaSost is its own column, separate from ImpSpesa, so writing one never changes the
        ''' other.
        ''' </summary>
        Public Property S150SpesaSost As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150SpesaSostColumn), dt760_199.S150SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S150SpesaSostColumn), value, dt760_199.S150SpesaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S150SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150SpesaSostColumn), dt760_199.S150SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Detrazione is stored directly rather than derived from ImpSpesa or SpesaSost; nothing in
        ''' this row recomputes it when those change.
        ''' </summary>
        Public Property S150Detrazione As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150DetrazioneColumn), dt760_199.S150DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S150DetrazioneColumn), value, dt760_199.S150DetrazioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S150Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150DetrazioneColumn), dt760_199.S150DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Rata is a Short while ImpRata below is a Long. Changing the type of one column needs the
        ''' accessor's declared type, helper and setter argument changed together.
        ''' </summary>
        Public Property S150Rata As Short
            Get
                Return GetFieldShort(Me(dt760_199.S150RataColumn), dt760_199.S150RataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' With Option Strict Off, a wider numeric assigned to this Short property can be
                ' converted implicitly before it reaches SetField, and that conversion fails at
                ' run time if the value is out of range.
                SetField(Me(dt760_199.S150RataColumn), value, dt760_199.S150RataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpRata is read with the same Long helper as the other amounts, with False fixed for the
        ''' plain getter.
        ''' </summary>
        Public Property S150ImpRata As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150ImpRataColumn), dt760_199.S150ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S150ImpRataColumn), value, dt760_199.S150ImpRataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S150ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S150ImpRataColumn), dt760_199.S150ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OrdImm is the one S150 column with no S151 counterpart. It is a Short, so it has no
        ''' bolNegative overload.
        ''' </summary>
        Public Property S150OrdImm As Short
            Get
                Return GetFieldShort(Me(dt760_199.S150OrdImmColumn), dt760_199.S150OrdImmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S150OrdImmColumn), value, dt760_199.S150OrdImmColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The S151 properties repeat the S150 layout for a second entry: year, type, tax code,
        ''' expense, substitute expense, deduction, instalment and instalment amount. A column added
        ''' to one group needs bridator matching property in the other, or the two entries stop matching.
        ''' </summary>
        Public Property S151Anno As String
            Get
                ' Reads from the S151 column set, never from S150. The two groups share property
                ' shapes but not columns, so copying code between them needs each dt760_199 column
                ' reference switched as well.
                Return GetFieldString(Me(dt760_199.S151AnnoColumn), dt760_199.S151AnnoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_199.S151AnnoColumn), value, dt760_199.S151AnnoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Short pattern as S150Tipo, bound to the S151 column.
        ''' </summary>
        Public Property S151Tipo As Short
            Get
                Return GetFieldShort(Me(dt760_199.S151TipoColumn), dt760_199.S151TipoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S151TipoColumn), value, dt760_199.S151TipoColumn.ColumnName)
            End Set
        End Property

        Public Property S151CodFis As String
            Get
                Return GetFieldString(Me(dt760_199.S151CodFisColumn), dt760_199.S151CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dt760_199.S151CodFisColumn), value, dt760_199.S151CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' S151 amounts use the same Long triple, so S151ImpSpesa(False) equals S151ImpSpesa.
        ''' </summary>
        Public Property S151ImpSpesa As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151ImpSpesaColumn), dt760_199.S151ImpSpesaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S151ImpSpesaColumn), value, dt760_199.S151ImpSpesaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S151ImpSpesa(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151ImpSpesaColumn), dt760_199.S151ImpSpesaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As in S150, SpesaSost is kept separately from ImpSpesa with no link between them.
        ''' </summary>
        Public Property S151SpesaSost As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151SpesaSostColumn), dt760_199.S151SpesaSostColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S151SpesaSostColumn), value, dt760_199.S151SpesaSostColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S151SpesaSost(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151SpesaSostColumn), dt760_199.S151SpesaSostColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The deduction is only read and written here, never computed from the S151 amounts.
        ''' </summary>
        Public Property S151Detrazione As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151DetrazioneColumn), dt760_199.S151DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S151DetrazioneColumn), value, dt760_199.S151DetrazioneColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S151Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151DetrazioneColumn), dt760_199.S151DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S151Rata As Short
            Get
                Return GetFieldShort(Me(dt760_199.S151RataColumn), dt760_199.S151RataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dt760_199.S151RataColumn), value, dt760_199.S151RataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ImpRata closes the S151 group; unlike S150, no OrdImm column follows it.
        ''' </summary>
        Public Property S151ImpRata As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151ImpRataColumn), dt760_199.S151ImpRataColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_199.S151ImpRataColumn), value, dt760_199.S151ImpRataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The last accessor in the row type. Like every flagged overload here, it only forwards
        ''' bolNegative to GetFieldlong and leaves all handling of the flag to that helper.
        ''' </summary>
        Public ReadOnly Property S151ImpRata(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_199.S151ImpRataColumn), dt760_199.S151ImpRataColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class
End Class
