' Exposes columns of one row of the ds760_103 table as typed properties, pairing a String
' VarDimCod code with a Long VarDimVal value for each numbered slot. Every read passes the raw
' cell, taken through the row's indexer by DataColumn, plus that column's name to the inherited
' GetFieldString or GetFieldlong helper. Every write hands the current cell, the new value and the
' name to the inherited SetField. Each Long value shown also has a read-only overload whose
' Boolean flag is forwarded to GetFieldlong, while the parameterless getter passes False. All
' column objects are taken from the row's dt760_103 member, so that member must refer to the table
' holding these columns.
Partial Public Class ds760_103
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_103Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Parameterized read-only overload. VB allows it to share its name with a parameterless
        ''' VarDimVal04 because the parameter lists differ, and callers write row.VarDimVal04(True).
        ''' The flag reaches GetFieldlong unchanged, so its effect is defined there and not here.
        ''' </summary>
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer by DataColumn and returns the stored Object,
                ' which is DBNull.Value for a null cell. Conversion to Long and any handling of
                ' that null are left to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal04Column), Me.dt760_103.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' String code for slot 05. Both accessors reach the cell through the VarDimCod05Column
        ''' object rather than by a name lookup. The column name is passed only as an extra argument
        ''' to the helpers.
        ''' </summary>
        Public Property VarDimCod05() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod05Column), Me.dt760_103.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' SetField receives the current cell value first, then the new value, then the
                ' name. Storing into the row is left to SetField, since nothing here assigns
                ' Me(column) directly.
                Me.SetField(Me(Me.dt760_103.VarDimCod05Column), Value, Me.dt760_103.VarDimCod05Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read/write Long value for slot 05, paired with VarDimCod05 above.
        ''' </summary>
        Public Property VarDimVal05() As Long
            Get
                ' This getter gives the same result as VarDimVal05(False), because both call
                ' GetFieldlong with the same cell and name and differ only in the literal False
                ' passed here.
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal05Column), Me.dt760_103.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The flagged overload of this name is read-only, so every write to VarDimVal05
                ' goes through this parameterless setter.
                Me.SetField(Me(Me.dt760_103.VarDimVal05Column), Value, Me.dt760_103.VarDimVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same as the parameterless getter except that the caller chooses the Boolean. With False
        ''' it matches VarDimVal05 exactly, and with True the outcome depends on GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal05Column), Me.dt760_103.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 06 code. It repeats the slot 05 pattern with the VarDimCod06Column object.
        ''' </summary>
        Public Property VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod06Column), Me.dt760_103.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The new value is passed to SetField together with the current cell, so any
                ' comparison or conversion between the two takes place inside SetField.
                Me.SetField(Me(Me.dt760_103.VarDimCod06Column), Value, Me.dt760_103.VarDimCod06Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 06 value. Its getter, setter and flagged overload all use VarDimVal06Column, so
        ''' they always address the same cell.
        ''' </summary>
        Public Property VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal06Column), Me.dt760_103.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal06Column), Value, Me.dt760_103.VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged read of slot 06, forwarding bolNegative to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal06Column), Me.dt760_103.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 07 code. A mismatch between the column object and the column name passed beside it
        ''' would hand the helpers a name for a different cell.
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod07Column), Me.dt760_103.VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod07Column), Value, Me.dt760_103.VarDimCod07Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 07 value. The parameterless getter hardcodes False for the flag.
        ''' </summary>
        Public Property VarDimVal07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal07Column), Me.dt760_103.VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal07Column), Value, Me.dt760_103.VarDimVal07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 07. It overloads VarDimVal07 by its Boolean parameter and has no
        ''' setter.
        ''' </summary>
        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal07Column), Me.dt760_103.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 08 code, read through GetFieldString and written through SetField with
        ''' VarDimCod08Column.
        ''' </summary>
        Public Property VarDimCod08() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod08Column), Me.dt760_103.VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod08Column), Value, Me.dt760_103.VarDimCod08Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 08 value. Reads pass False, and writes go to the same VarDimVal08Column cell.
        ''' </summary>
        Public Property VarDimVal08() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal08Column), Me.dt760_103.VarDimVal08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal08Column), Value, Me.dt760_103.VarDimVal08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 08. With False it gives the same value as VarDimVal08.
        ''' </summary>
        Public ReadOnly Property VarDimVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal08Column), Me.dt760_103.VarDimVal08Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 09 code. Its accessors follow the same order of arguments as the other slots: cell,
        ''' then value for writes, then name.
        ''' </summary>
        Public Property VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod09Column), Me.dt760_103.VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod09Column), Value, Me.dt760_103.VarDimCod09Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 09 value, stored in VarDimVal09Column.
        ''' </summary>
        Public Property VarDimVal09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal09Column), Me.dt760_103.VarDimVal09Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal09Column), Value, Me.dt760_103.VarDimVal09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 09, forwarding the caller's Boolean to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal09Column), Me.dt760_103.VarDimVal09Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 10 code. Slot numbers in these names are two-digit and zero-padded, so slot 10
        ''' follows slot 09 directly.
        ''' </summary>
        Public Property VarDimCod10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod10Column), Me.dt760_103.VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod10Column), Value, Me.dt760_103.VarDimCod10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 10 value. Reading it is equivalent to calling VarDimVal10(False).
        ''' </summary>
        Public Property VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal10Column), Me.dt760_103.VarDimVal10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal10Column), Value, Me.dt760_103.VarDimVal10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 10, which is read-only like every other Boolean overload here.
        ''' </summary>
        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal10Column), Me.dt760_103.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 11 code, tied to VarDimCod11Column in both of its accessors.
        ''' </summary>
        Public Property VarDimCod11() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod11Column), Me.dt760_103.VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod11Column), Value, Me.dt760_103.VarDimCod11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 11 value. The setter passes the Long unchanged to SetField.
        ''' </summary>
        Public Property VarDimVal11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal11Column), Me.dt760_103.VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal11Column), Value, Me.dt760_103.VarDimVal11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 11.
        ''' </summary>
        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal11Column), Me.dt760_103.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 12 code, read and written through VarDimCod12Column.
        ''' </summary>
        Public Property VarDimCod12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod12Column), Me.dt760_103.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod12Column), Value, Me.dt760_103.VarDimCod12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 12 value, whose getter and setter address VarDimVal12Column.
        ''' </summary>
        Public Property VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal12Column), Me.dt760_103.VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal12Column), Value, Me.dt760_103.VarDimVal12Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 12. The flag is its only difference from the parameterless getter.
        ''' </summary>
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal12Column), Me.dt760_103.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 13 code.
        ''' </summary>
        Public Property VarDimCod13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod13Column), Me.dt760_103.VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod13Column), Value, Me.dt760_103.VarDimCod13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 13 value, where the getter passes False to GetFieldlong.
        ''' </summary>
        Public Property VarDimVal13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal13Column), Me.dt760_103.VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal13Column), Value, Me.dt760_103.VarDimVal13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 13.
        ''' </summary>
        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal13Column), Me.dt760_103.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 14 code, following the same get and set pattern.
        ''' </summary>
        Public Property VarDimCod14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod14Column), Me.dt760_103.VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod14Column), Value, Me.dt760_103.VarDimCod14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 14 value, stored in VarDimVal14Column.
        ''' </summary>
        Public Property VarDimVal14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal14Column), Me.dt760_103.VarDimVal14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal14Column), Value, Me.dt760_103.VarDimVal14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 14, with bolNegative passed straight through.
        ''' </summary>
        Public ReadOnly Property VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal14Column), Me.dt760_103.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 15 code.
        ''' </summary>
        Public Property VarDimCod15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod15Column), Me.dt760_103.VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod15Column), Value, Me.dt760_103.VarDimCod15Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 15 value. Its parameterless get, its set and its flagged get all address the
        ''' VarDimVal15Column cell.
        ''' </summary>
        Public Property VarDimVal15() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal15Column), Me.dt760_103.VarDimVal15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_103.VarDimVal15Column), Value, Me.dt760_103.VarDimVal15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of slot 15.
        ''' </summary>
        Public ReadOnly Property VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_103.VarDimVal15Column), Me.dt760_103.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Slot 16 code, read through GetFieldString and written through SetField with
        ''' VarDimCod16Column, like the earlier codes.
        ''' </summary>
        Public Property VarDimCod16() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_103.VarDimCod16Column), Me.dt760_103.VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_103.VarDimCod16Column), Value, Me.dt760_103.VarDimCod16Column.ColumnName)
            End Set
        End Property

    End Class
End Class
