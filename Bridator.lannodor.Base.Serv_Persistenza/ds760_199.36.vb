' Exposes the columns of one table of the dataset as typed properties on its row class, so callers
' read and write cells by name instead of through the untyped row indexer. Each accessor fetches
' its column object from dt760_199, hands the cell's current content and the column name to the
' base-class helpers GetFieldlong, GetFieldString or SetField, and returns or stores through them.
' Long columns come in pairs: a read/write property that passes a fixed False flag to
' GetFieldlong, and a read-only overload that forwards the caller's flag. String columns have only
' the read/write form. Every accessor dereferences dt760_199, so it must be non-null before any
' property is touched.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_199
    Inherits DataSetBase

    Partial Public Class _760_199Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read/write accessor for S168B. The getter pins GetFieldlong's third argument to False,
        ''' so a caller who needs the flag set must use the read-only overload that takes it.
        ''' </summary>
        Public Property S168B() As Long
            Get
                ' Me(column) supplies the raw cell content and ColumnName a label for it. Turning
                ' that content into a Long, including how an empty or DBNull cell is handled,
                ' happens inside GetFieldlong, not in this property.
                Return GetFieldlong(Me(Me.dt760_199.S168BColumn), Me.dt760_199.S168BColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current content as well as the new value.
                ' Me(column) is evaluated before SetField runs, so the helper sees the value being
                ' replaced, not the incoming one.
                SetField(Me(Me.dt760_199.S168BColumn), value, Me.dt760_199.S168BColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is chosen by bridator parameter: S168B() resolves to the read/write property
        ''' above, and S168B(flag) resolves to this read-only one. Both read the same column and
        ''' differ only in the flag handed to GetFieldlong. Writes must go through the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property S168B(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S168BColumn), Me.dt760_199.S168BColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' String column with no flagged overload. Reads go through GetFieldString, which takes
        ''' only the cell content and the column name.
        ''' </summary>
        Public Property S171CodFis() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S171CodFisColumn), Me.dt760_199.S171CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' No length or format check happens in this class before the string is handed to
                ' SetField, so any such rule has to live in SetField or in the caller.
                SetField(Me(Me.dt760_199.S171CodFisColumn), value, Me.dt760_199.S171CodFisColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pairing as S168B: this parameterless form reads with flag False and is the only way
        ''' to assign the column.
        ''' </summary>
        Public Property S171Detrazione() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S171DetrazioneColumn), Me.dt760_199.S171DetrazioneColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S171DetrazioneColumn), value, Me.dt760_199.S171DetrazioneColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only by design of the pair. The flag only affects how the stored value is read
        ''' back; nothing passed here can change what is stored.
        ''' </summary>
        Public ReadOnly Property S171Detrazione(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S171DetrazioneColumn), Me.dt760_199.S171DetrazioneColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Second of the two String columns in this row. Like S171CodFis, it has no flagged
        ''' overload, and assignments go straight to SetField.
        ''' </summary>
        Public Property S172CasiPart() As String
            Get
                Return GetFieldString(Me(Me.dt760_199.S172CasiPartColumn), Me.dt760_199.S172CasiPartColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dt760_199.S172CasiPartColumn), value, Me.dt760_199.S172CasiPartColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The three previous-period columns are declared here in the order Terzo, Sec, Primo.
        ''' Declaration order has no effect on the table, because each property reaches its column
        ''' only through its own column object on dt760_199.
        ''' </summary>
        Public Property S172TerzoPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S172TerzoPerPrecColumn), Me.dt760_199.S172TerzoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S172TerzoPerPrecColumn), value, Me.dt760_199.S172TerzoPerPrecColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For the same cell, S172TerzoPerPrec(False) passes exactly the arguments
        ''' S172TerzoPerPrec() passes. Only a True flag can give a different result.
        ''' </summary>
        Public ReadOnly Property S172TerzoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S172TerzoPerPrecColumn), Me.dt760_199.S172TerzoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent of the Terzo and Primo columns. Setting one of the three never touches the
        ''' others.
        ''' </summary>
        Public Property S172SecPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S172SecPerPrecColumn), Me.dt760_199.S172SecPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S172SecPerPrecColumn), value, Me.dt760_199.S172SecPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172SecPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S172SecPerPrecColumn), Me.dt760_199.S172SecPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Assigning through this property is the only write path for S172PrimoPerPrec. The
        ''' overload below cannot be assigned to.
        ''' </summary>
        Public Property S172PrimoPerPrec() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S172PrimoPerPrecColumn), Me.dt760_199.S172PrimoPerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S172PrimoPerPrecColumn), value, Me.dt760_199.S172PrimoPerPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S172PrimoPerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S172PrimoPerPrecColumn), Me.dt760_199.S172PrimoPerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S173IIPer, S173IPer and S173 are three separate columns. No accessor here derives S173
        ''' from the two period values, so keeping any relation among them is up to the code that
        ''' sets them.
        ''' </summary>
        Public Property S173IIPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S173IIPerColumn), Me.dt760_199.S173IIPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S173IIPerColumn), value, Me.dt760_199.S173IIPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IIPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S173IIPerColumn), Me.dt760_199.S173IIPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S173IPer() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S173IPerColumn), Me.dt760_199.S173IPerColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S173IPerColumn), value, Me.dt760_199.S173IPerColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S173IPer(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S173IPerColumn), Me.dt760_199.S173IPerColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain S173 column. Its getter and setter touch only this column, even though the name is
        ''' the prefix of the two period columns above.
        ''' </summary>
        Public Property S173() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S173Column), Me.dt760_199.S173Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S173Column), value, Me.dt760_199.S173Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged form for S173. It forwards bolNegative unchanged to GetFieldlong, with
        ''' the same column lookup as the getter above.
        ''' </summary>
        Public ReadOnly Property S173(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S173Column), Me.dt760_199.S173Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' First of six S174 columns (DiCui_c1, then _c2 through _c6). Each pair of accessors reads
        ''' and writes only its own column. There is no per-group sum or cross-check in this class.
        ''' </summary>
        Public Property S174DiCui_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174DiCui_c1Column), Me.dt760_199.S174DiCui_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S174DiCui_c1Column), value, Me.dt760_199.S174DiCui_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174DiCui_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174DiCui_c1Column), Me.dt760_199.S174DiCui_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here the S174 columns drop the DiCui part of the name but keep the same Long
        ''' read/write plus flagged read-only pattern.
        ''' </summary>
        Public Property S174_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c2Column), Me.dt760_199.S174_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S174_c2Column), value, Me.dt760_199.S174_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c2Column), Me.dt760_199.S174_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c3Column), Me.dt760_199.S174_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S174_c3Column), value, Me.dt760_199.S174_c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c3Column), Me.dt760_199.S174_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' If a column is renamed in the table, only its Column object and ColumnName change. The
        ''' property name stays the same and must be kept in step by hand.
        ''' </summary>
        Public Property S174_c4() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c4Column), Me.dt760_199.S174_c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S174_c4Column), value, Me.dt760_199.S174_c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c4Column), Me.dt760_199.S174_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S174_c5() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c5Column), Me.dt760_199.S174_c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S174_c5Column), value, Me.dt760_199.S174_c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c5Column), Me.dt760_199.S174_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last of the S174 group. Adding a seventh column would need both a read/write property
        ''' and a flagged overload to match the others.
        ''' </summary>
        Public Property S174_c6() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c6Column), Me.dt760_199.S174_c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S174_c6Column), value, Me.dt760_199.S174_c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S174_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S174_c6Column), Me.dt760_199.S174_c6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Start of the three S175 columns, c1 to c3, with the same pattern. The setter passes the
        ''' new Long to SetField without range checks in this class.
        ''' </summary>
        Public Property S175_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S175_c1Column), Me.dt760_199.S175_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S175_c1Column), value, Me.dt760_199.S175_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S175_c1Column), Me.dt760_199.S175_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S175_c2() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S175_c2Column), Me.dt760_199.S175_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S175_c2Column), value, Me.dt760_199.S175_c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S175_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S175_c2Column), Me.dt760_199.S175_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S175_c3() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S175_c3Column), Me.dt760_199.S175_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S175_c3Column), value, Me.dt760_199.S175_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With a stored value of 500, S175_c3(False) and S175_c3() reach GetFieldlong with
        ''' identical arguments. Calling S175_c3(True) differs only in the third argument.
        ''' </summary>
        Public ReadOnly Property S175_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S175_c3Column), Me.dt760_199.S175_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Only S176 column in this row, with the same pairing as the others.
        ''' </summary>
        Public Property S176_c1() As Long
            Get
                Return GetFieldlong(Me(Me.dt760_199.S176_c1Column), Me.dt760_199.S176_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(Me.dt760_199.S176_c1Column), value, Me.dt760_199.S176_c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S176_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Final flagged accessor. Like every overload that takes bolNegative, it has no
                ' setter, so writes must use S176_c1().
                Return GetFieldlong(Me(Me.dt760_199.S176_c1Column), Me.dt760_199.S176_c1Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
