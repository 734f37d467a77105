Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " DataRow "

#Region " _760_355Row "
    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The site code is held as a Long. Reads go through GetFieldlong and writes through
        ''' SetField, both inherited from the base row.
        ''' </summary>
        Public Property F30_P_Sede() As Long
            Get
                ' The plain getter always passes False as the sign flag, so it reads the same as
                ' F30_P_Sede(False).
                Return Me.GetFieldlong(Me(dt760_355.F30_P_SedeColumn), dt760_355.F30_P_SedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current value and the column name both come from F30_P_SedeColumn. When a
                ' block is copied for another field, all three column references in the call must
                ' be changed together, or the value of one column is written with the name of
                ' another.
                Me.SetField(Me(dt760_355.F30_P_SedeColumn), Value, dt760_355.F30_P_SedeColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload differs from the property above only by the Boolean argument,
        ''' which it hands unchanged to GetFieldlong. Writes must go through the parameterless form,
        ''' since this one has no setter.
        ''' </summary>
        Public ReadOnly Property F30_P_Sede(ByVal bolNegative As Boolean) As Long
            Get
                ' Nothing here checks or alters the flag. Passing False makes exactly the call the
                ' parameterless getter makes, so only a True argument can make the two reads
                ' differ, and how it does so is decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(dt760_355.F30_P_SedeColumn), dt760_355.F30_P_SedeColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each code property has a value property with the same two-digit suffix (Cod01 with
        ''' Val01, Cod03 with Val03, and so on). Setting one never touches the other, so a caller
        ''' that changes a pair must write both.
        ''' </summary>
        Public Property F31_VarAumCod01() As String
            Get
                ' Code fields are read through GetFieldString, which takes no sign flag. Only the
                ' Long value fields offer the flagged overload.
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod01Column), dt760_355.F31_VarAumCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the row's current column value, the new value and the column
                ' name. All three arguments must refer to F31_VarAumCod01Column.
                Me.SetField(Me(dt760_355.F31_VarAumCod01Column), Value, dt760_355.F31_VarAumCod01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This follows the same pattern as F30_P_Sede: the parameterless getter passes False, and
        ''' the overload below forwards the caller's flag.
        ''' </summary>
        Public Property F31_VarAumVal01() As Long
            Get
                ' Me(column) is the DataRow indexer, which returns the stored value as an Object.
                ' Turning that Object, including a DBNull, into a Long is left to GetFieldlong
                ' rather than done in this getter.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal01Column), dt760_355.F31_VarAumVal01Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the Long through unchanged, so any sign, range or null
                ' handling for this amount happens in SetField, not here.
                Me.SetField(Me(dt760_355.F31_VarAumVal01Column), Value, dt760_355.F31_VarAumVal01Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution picks this member whenever an argument is given, e.g.
        ''' row.F31_VarAumVal01(True). row.F31_VarAumVal01 with no argument resolves to the
        ''' read/write property, which is also the only one that accepts an assignment.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal01(ByVal bolNegative As Boolean) As Long
            Get
                ' For example, row.F31_VarAumVal01(False) and row.F31_VarAumVal01 make identical
                ' GetFieldlong calls and so return the same number.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal01Column), dt760_355.F31_VarAumVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like Cod01, this is a plain String accessor with no flagged overload, and its value sits
        ''' in its own column, apart from F31_VarAumVal03.
        ''' </summary>
        Public Property F31_VarAumCod03() As String
            Get
                ' GetFieldString receives the raw column value and the column name, so what an
                ' empty or DBNull cell turns into is decided there.
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod03Column), dt760_355.F31_VarAumCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Only F31_VarAumCod03Column changes. If the matching amount must change too,
                ' F31_VarAumVal03 needs a separate assignment.
                Me.SetField(Me(dt760_355.F31_VarAumCod03Column), Value, dt760_355.F31_VarAumCod03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for suffix 03 repeats the F31_VarAumVal01 pattern: a read with False, a write
        ''' through SetField, and the flagged read-only overload below.
        ''' </summary>
        Public Property F31_VarAumVal03() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal03Column), dt760_355.F31_VarAumVal03Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column is referenced twice, once for the current value and once for its
                ' name, and both references must be F31_VarAumVal03Column.
                Me.SetField(Me(dt760_355.F31_VarAumVal03Column), Value, dt760_355.F31_VarAumVal03Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so row.F31_VarAumVal03(True) = 5 does not compile, while
        ''' row.F31_VarAumVal03 = 5 does.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal03(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal03Column), dt760_355.F31_VarAumVal03Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 04 starts the next code and amount pair, built exactly like suffix 03.
        ''' </summary>
        Public Property F31_VarAumCod04() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod04Column), dt760_355.F31_VarAumCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod04Column), Value, dt760_355.F31_VarAumCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Value properties are Long, while code properties are String. A caller moving data
        ''' between a pair cannot assign one to the other without a conversion.
        ''' </summary>
        Public Property F31_VarAumVal04() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal04Column), dt760_355.F31_VarAumVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal04Column), Value, dt760_355.F31_VarAumVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is taken per call and is not stored on the row, so reads of the same column
        ''' with different flags do not affect each other.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal04(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal04Column), dt760_355.F31_VarAumVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When a block like this is copied for a new suffix, renaming the suffix in only some of
        ''' its column references would read or write one column under another's name.
        ''' </summary>
        Public Property F31_VarAumCod05() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod05Column), dt760_355.F31_VarAumCod05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod05Column), Value, dt760_355.F31_VarAumCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' With the flag fixed to False, this getter and F31_VarAumVal05(False) make the same call
        ''' on the same column.
        ''' </summary>
        Public Property F31_VarAumVal05() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal05Column), dt760_355.F31_VarAumVal05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal05Column), Value, dt760_355.F31_VarAumVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that need the flagged reading of suffix 05 must come through this overload,
        ''' since the read/write property cannot pass True.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal05Column), dt760_355.F31_VarAumVal05Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code 06 is stored and written on its own. Nothing here checks that a code exists before
        ''' its amount is read.
        ''' </summary>
        Public Property F31_VarAumCod06() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod06Column), dt760_355.F31_VarAumCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod06Column), Value, dt760_355.F31_VarAumCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The amount for suffix 06 can be set while Cod06 is still empty, because the setter does
        ''' not look at the code column.
        ''' </summary>
        Public Property F31_VarAumVal06() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal06Column), dt760_355.F31_VarAumVal06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal06Column), Value, dt760_355.F31_VarAumVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same forwarding as the other flagged overloads: the argument reaches GetFieldlong
        ''' untouched.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal06Column), dt760_355.F31_VarAumVal06Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 07 pair. The getter and setter name the same column, so a value written here is
        ''' the one the getter reads back through the row indexer.
        ''' </summary>
        Public Property F31_VarAumCod07() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod07Column), dt760_355.F31_VarAumCod07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod07Column), Value, dt760_355.F31_VarAumCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Long amount for suffix 07 follows the shared read/write pattern.
        ''' </summary>
        Public Property F31_VarAumVal07() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal07Column), dt760_355.F31_VarAumVal07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal07Column), Value, dt760_355.F31_VarAumVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.F31_VarAumVal07(True) resolves here, and row.F31_VarAumVal07 without an argument
        ''' resolves to the property above.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal07Column), dt760_355.F31_VarAumVal07Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 08 pair, same layout: a String code with one property, then a Long amount with
        ''' two.
        ''' </summary>
        Public Property F31_VarAumCod08() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod08Column), dt760_355.F31_VarAumCod08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod08Column), Value, dt760_355.F31_VarAumCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads pass False and writes go through SetField, as for the other amounts in this class.
        ''' </summary>
        Public Property F31_VarAumVal08() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal08Column), dt760_355.F31_VarAumVal08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal08Column), Value, dt760_355.F31_VarAumVal08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only form is the only way to read the suffix 08 amount with the flag set.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal08Column), dt760_355.F31_VarAumVal08Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' After 08 the next pair in this class is suffix 10. The code for 10 is linked to Val10
        ''' only by the shared suffix in the name.
        ''' </summary>
        Public Property F31_VarAumCod10() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod10Column), dt760_355.F31_VarAumCod10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod10Column), Value, dt760_355.F31_VarAumCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Suffix 10 amount, with the same two-overload layout as Val08.
        ''' </summary>
        Public Property F31_VarAumVal10() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal10Column), dt760_355.F31_VarAumVal10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal10Column), Value, dt760_355.F31_VarAumVal10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards bolNegative for F31_VarAumVal10Column, and that column supplies both the value
        ''' and the name.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal10Column), dt760_355.F31_VarAumVal10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The pairs for suffixes 11, 12 and 13 continue the same code-then-amount order.
        ''' </summary>
        Public Property F31_VarAumCod11() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod11Column), dt760_355.F31_VarAumCod11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod11Column), Value, dt760_355.F31_VarAumCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Amount for suffix 11. The setter leaves Cod11 unchanged.
        ''' </summary>
        Public Property F31_VarAumVal11() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal11Column), dt760_355.F31_VarAumVal11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal11Column), Value, dt760_355.F31_VarAumVal11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of suffix 11, with no setter.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal11Column), dt760_355.F31_VarAumVal11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 12 code, read with GetFieldString and no sign flag.
        ''' </summary>
        Public Property F31_VarAumCod12() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod12Column), dt760_355.F31_VarAumCod12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod12Column), Value, dt760_355.F31_VarAumCod12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Suffix 12 amount, using the same GetFieldlong and SetField calls on
        ''' F31_VarAumVal12Column.
        ''' </summary>
        Public Property F31_VarAumVal12() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal12Column), dt760_355.F31_VarAumVal12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F31_VarAumVal12Column), Value, dt760_355.F31_VarAumVal12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of suffix 12, with the argument passed through unchanged.
        ''' </summary>
        Public ReadOnly Property F31_VarAumVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal12Column), dt760_355.F31_VarAumVal12Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Suffix 13 code, the last code accessor in this class.
        ''' </summary>
        Public Property F31_VarAumCod13() As String
            Get
                Return Me.GetFieldString(Me(dt760_355.F31_VarAumCod13Column), dt760_355.F31_VarAumCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(dt760_355.F31_VarAumCod13Column), Value, dt760_355.F31_VarAumCod13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the earlier properties in this file, this one is declared Overloads. Visual Basic
        ''' then requires every other F31_VarAumVal13 member declared in the class to carry
        ''' Overloads as well.
        ''' </summary>
        Public Overloads Property F31_VarAumVal13() As Long
            Get
                ' The read passes False, just as the other value getters do.
                Return Me.GetFieldlong(Me(dt760_355.F31_VarAumVal13Column), dt760_355.F31_VarAumVal13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with the other setters, only F31_VarAumVal13Column is written, and
                ' F31_VarAumCod13 keeps its value.
                Me.SetField(Me(dt760_355.F31_VarAumVal13Column), Value, dt760_355.F31_VarAumVal13Column.ColumnName)
            End Set
        End Property
    End Class
#End Region

#End Region

End Class
