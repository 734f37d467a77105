Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_358
    Inherits DataSetBase

    Partial Public Class _760_358Row
        Inherits DataRowBase

        ''' <summary>
        ''' This amount is read-only here and exists only in the flagged form. There is no setter
        ''' and no parameterless getter for it, so callers must always choose the sign handling, and
        ''' the value cannot be assigned through this class.
        ''' </summary>
        Public ReadOnly Property G22_IrapDipendente(ByVal bolNegative As Boolean) As Long
            Get
                ' The row's default indexer is called with the column object to fetch the cell,
                ' and the column's name is passed as a separate argument. GetFieldlong gets both,
                ' plus bolNegative unchanged, so each choice of the flag is one reading of the
                ' same stored value.
                Return GetFieldlong(Me(Me.dt760_358.G22_IrapDipendenteColumn), Me.dt760_358.G22_IrapDipendenteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each numbered code goes with the value property of the same number, but each maps to bridator
        ''' own column. Nothing in this class links the two, so setting a code leaves bridator value
        ''' untouched, and callers have to keep the pair consistent themselves.
        ''' </summary>
        Public Property G22_VarDimCod16() As String
            Get
                ' The cell is converted by GetFieldString rather than by a cast here, so what an
                ' empty or unset cell turns into is up to that inherited helper.
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod16Column), Me.dt760_358.G22_VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField always gets three arguments in this order: what the indexer returns for
                ' the column, the new value, and the column name. Every setter in this class, for
                ' both String and Long columns, uses this same shape.
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod16Column), Value, Me.dt760_358.G22_VarDimCod16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The getter hardcodes False for the negative flag. A caller that needs to read a value
        ''' that may be negative must use the overload that takes bolNegative. The setter passes the
        ''' Long on as given, with no sign check of bridator own.
        ''' </summary>
        Public Property G22_VarDimVal16() As Long
            Get
                ' Because False is fixed here, G22_VarDimVal16 and G22_VarDimVal16(False) give the
                ' same result. Only G22_VarDimVal16(True) can read the cell differently.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal16Column), Me.dt760_358.G22_VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' All three accessors for this value name G22_VarDimVal16Column, so a value
                ' written here is what both read forms see afterwards.
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal16Column), Value, Me.dt760_358.G22_VarDimVal16Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This reads the same column as the read-write property above. Visual Basic tells them
        ''' apart by the argument list: G22_VarDimVal16 with no argument always reads with the flag
        ''' False, and G22_VarDimVal16(True) forwards the caller's choice. Only the parameterless
        ''' form can be assigned, because this overload is ReadOnly.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                ' GetFieldlong is called without Me. here, which resolves to the same inherited
                ' member as in the plain getter. The third argument is the only difference between
                ' the two read forms.
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal16Column), Me.dt760_358.G22_VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 17 is paired with G22_VarDimVal17 by number only. Writing it leaves that value's
        ''' column as it was.
        ''' </summary>
        Public Property G22_VarDimCod17() As String
            Get
                ' This uses the same read path as the other code properties, against
                ' G22_VarDimCod17Column.
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod17Column), Me.dt760_358.G22_VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod17Column), Value, Me.dt760_358.G22_VarDimCod17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads of value 17 here always pass False. The ReadOnly overload below is the only way to
        ''' pass True for this column.
        ''' </summary>
        Public Property G22_VarDimVal17() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal17Column), Me.dt760_358.G22_VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning a String or Double to this property under Option Strict Off converts
                ' it to Long at the call site, before SetField runs. A Double is rounded to the
                ' nearest integer, with halves going to the even number, so 2.5 is stored as 2 and
                ' 3.5 as 4.
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal17Column), Value, Me.dt760_358.G22_VarDimVal17Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' When the stored amount may be negative, read it through this form with True. The plain
        ''' getter's fixed False may give a different result for the same cell.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal17Column), Me.dt760_358.G22_VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 19 has its own column. Clearing or changing it does not reset G22_VarDimVal19.
        ''' </summary>
        Public Property G22_VarDimCod19() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod19Column), Me.dt760_358.G22_VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod19Column), Value, Me.dt760_358.G22_VarDimCod19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 19 follows the same fixed-False read and pass-through write as the other value
        ''' properties. No range or sign is checked before SetField.
        ''' </summary>
        Public Property G22_VarDimVal19() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal19Column), Me.dt760_358.G22_VarDimVal19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal19Column), Value, Me.dt760_358.G22_VarDimVal19Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged reading of G22_VarDimVal19Column. It is ReadOnly, so
        ''' G22_VarDimVal19(True) = x does not compile.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal19Column), Me.dt760_358.G22_VarDimVal19Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 20 is kept in step with G22_VarDimVal20 by the caller, not by this class.
        ''' </summary>
        Public Property G22_VarDimCod20() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod20Column), Me.dt760_358.G22_VarDimCod20Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod20Column), Value, Me.dt760_358.G22_VarDimCod20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 20 is written as the Long given. Any limits on what the column accepts come from
        ''' SetField or the table, not from this property.
        ''' </summary>
        Public Property G22_VarDimVal20() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal20Column), Me.dt760_358.G22_VarDimVal20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal20Column), Value, Me.dt760_358.G22_VarDimVal20Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload is chosen by its argument list. G22_VarDimVal20 without parentheses binds
        ''' to the read-write form above, not to this one.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal20Column), Me.dt760_358.G22_VarDimVal20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 22 is an independent text column with the usual get and set through the inherited
        ''' helpers.
        ''' </summary>
        Public Property G22_VarDimCod22() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod22Column), Me.dt760_358.G22_VarDimCod22Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod22Column), Value, Me.dt760_358.G22_VarDimCod22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain read of value 22 passes False. Use the overload below when the flag must be
        ''' True.
        ''' </summary>
        Public Property G22_VarDimVal22() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal22Column), Me.dt760_358.G22_VarDimVal22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal22Column), Value, Me.dt760_358.G22_VarDimVal22Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This gives the flagged read of G22_VarDimVal22Column, the same cell the read-write
        ''' property above writes.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal22Column), Me.dt760_358.G22_VarDimVal22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 23 is read and written like the other codes, through GetFieldString and SetField on
        ''' its own column.
        ''' </summary>
        Public Property G22_VarDimCod23() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod23Column), Me.dt760_358.G22_VarDimCod23Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod23Column), Value, Me.dt760_358.G22_VarDimCod23Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The deduction amount follows the same two-form pattern as the variation values. The
        ''' plain getter reads with the flag False, and the overload below lets the caller allow a
        ''' negative reading.
        ''' </summary>
        Public Property G22_ImuDed() As Long
            Get
                ' The plain deduction read passes False, exactly like the variation values.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_ImuDedColumn), Me.dt760_358.G22_ImuDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The deduction is written as given. The property applies no sign change, so a
                ' negative Long goes to SetField as it is.
                Me.SetField(Me(Me.dt760_358.G22_ImuDedColumn), Value, Me.dt760_358.G22_ImuDedColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of G22_ImuDedColumn, for callers that must choose how the sign
        ''' is handled.
        ''' </summary>
        Public ReadOnly Property G22_ImuDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_ImuDedColumn), Me.dt760_358.G22_ImuDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 26 maps to G22_VarDimCod26Column. Its pairing with value 26 exists only in the
        ''' numbering.
        ''' </summary>
        Public Property G22_VarDimCod26() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod26Column), Me.dt760_358.G22_VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod26Column), Value, Me.dt760_358.G22_VarDimCod26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' For value 26, a Long read back through this getter passes False, whatever flag the
        ''' caller used with the overload.
        ''' </summary>
        Public Property G22_VarDimVal26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal26Column), Me.dt760_358.G22_VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal26Column), Value, Me.dt760_358.G22_VarDimVal26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This forwards the caller's flag for G22_VarDimVal26Column, unlike the fixed False above.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal26Column), Me.dt760_358.G22_VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 27 is stored as text on its own column. Setting it does not touch G22_VarDimVal27.
        ''' </summary>
        Public Property G22_VarDimCod27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod27Column), Me.dt760_358.G22_VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod27Column), Value, Me.dt760_358.G22_VarDimCod27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 27 uses the same column for reading and writing, so a set followed by a plain get
        ''' returns the fixed-False reading of what was written.
        ''' </summary>
        Public Property G22_VarDimVal27() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal27Column), Me.dt760_358.G22_VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal27Column), Value, Me.dt760_358.G22_VarDimVal27Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of value 27, ReadOnly like every other overload that takes
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal27Column), Me.dt760_358.G22_VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 28 follows the same string get and set pattern as the other codes.
        ''' </summary>
        Public Property G22_VarDimCod28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod28Column), Me.dt760_358.G22_VarDimCod28Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod28Column), Value, Me.dt760_358.G22_VarDimCod28Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain read of value 28 passes False, and the setter writes the Long as given.
        ''' </summary>
        Public Property G22_VarDimVal28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal28Column), Me.dt760_358.G22_VarDimVal28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal28Column), Value, Me.dt760_358.G22_VarDimVal28Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of G22_VarDimVal28Column.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal28Column), Me.dt760_358.G22_VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 29 is the last numbered code before the fillers, with the same independent column
        ''' handling.
        ''' </summary>
        Public Property G22_VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod29Column), Me.dt760_358.G22_VarDimCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod29Column), Value, Me.dt760_358.G22_VarDimCod29Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value 29 follows the same two-form pattern. This read-write form is the only way to
        ''' assign it.
        ''' </summary>
        Public Property G22_VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal29Column), Me.dt760_358.G22_VarDimVal29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal29Column), Value, Me.dt760_358.G22_VarDimVal29Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This forwards bolNegative for G22_VarDimVal29Column.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.G22_VarDimVal29Column), Me.dt760_358.G22_VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler03 is handled as plain text through GetFieldString and SetField, with no numeric
        ''' conversion, unlike Filler04 below.
        ''' </summary>
        Public Property Filler03() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.Filler03Column), Me.dt760_358.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.Filler03Column), Value, Me.dt760_358.Filler03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the text fillers around it, this one is a Long and also has the flagged read
        ''' overload. With Option Strict Off, text assigned here is converted at run time, and
        ''' non-numeric text raises an InvalidCastException before SetField is called.
        ''' </summary>
        Public Property Filler04() As Long
            Get
                ' The Long filler reads with False like the value properties. The overload below
                ' gives the flagged reading.
                Return Me.GetFieldlong(Me(Me.dt760_358.Filler04Column), Me.dt760_358.Filler04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_358.Filler04Column), Value, Me.dt760_358.Filler04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of Filler04Column makes this filler the only one with two read forms.
        ''' </summary>
        Public ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_358.Filler04Column), Me.dt760_358.Filler04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Filler05 is a text filler like Filler03. It is read and written through the same string
        ''' helpers, on its own column.
        ''' </summary>
        Public Property Filler05() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.Filler05Column), Me.dt760_358.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_358.Filler05Column), Value, Me.dt760_358.Filler05Column.ColumnName)
            End Set
        End Property

    End Class

End Class
