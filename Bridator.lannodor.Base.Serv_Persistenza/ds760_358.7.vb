Option Strict Off
Option Explicit On

Partial Public Class ds760_358
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_358Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Amounts come in pairs of same-named properties: this parameterless one is read/write and
        ''' the Boolean overload is read-only. Visual Basic picks by argument count, so
        ''' row.G22_VarDimVal04 reaches this one and row.G22_VarDimVal04(True) the other.
        ''' </summary>
        Public Property G22_VarDimVal04() As Long
            Get
                ' The flag is fixed at False, so this read returns exactly what
                ' G22_VarDimVal04(False) returns. Every later Val, TotSpeRapp and IrapVirtuale10
                ' getter without a parameter keeps the same rule.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal04Column), _
                                        Me.dt760_358.G22_VarDimVal04Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                ' Writes go through SetField with the current cell and the column name, not
                ' straight into the row indexer. New columns should keep to this path so they are
                ' written the same way as the rest.
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal04Column), value, Me.dt760_358.G22_VarDimVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The sign flag exists only for reading. No setter takes it, so every write of this column
        ''' goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is handed to GetFieldlong unchanged. This is the only difference
                ' from the parameterless getter above.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal04Column), _
                                        Me.dt760_358.G22_VarDimVal04Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Code columns are strings and have no sign-flag overload, because GetFieldString takes no
        ''' flag.
        ''' </summary>
        Public Property G22_VarDimCod05() As String
            Get
                ' Each accessor names bridator column twice: once to fetch the cell and once for
                ' ColumnName. When a block is copied for a new column, every reference must be
                ' changed (two in the getter, two in the setter). Otherwise the value and the
                ' reported name come from different columns.
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod05Column), _
                                        Me.dt760_358.G22_VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The same SetField call serves both the String code columns and the Long amount
                ' columns; only the type of value differs. Under Option Strict Off, a number
                ' assigned to a code property is turned into text before it gets here, so
                ' row.G22_VarDimCod05 = 7 passes "7".
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod05Column), value, Me.dt760_358.G22_VarDimCod05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Codes and amounts alternate by number: Cod05 is followed by Val05, Cod06 by Val06, and
        ''' so on. G22_VarDimVal04 at the top has no Cod04 beside it in this row.
        ''' </summary>
        Public Property G22_VarDimVal05() As Long
            Get
                ' The cell is fetched through the DataRow indexer with the DataColumn object
                ' itself, not with its name string, so the lookup does not depend on the name
                ' text. The name is passed as a separate argument to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal05Column), _
                                        Me.dt760_358.G22_VarDimVal05Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                ' Under Option Strict Off, this Long parameter takes other types and converts them
                ' at run time. Assigning 2.5 stores 2 and assigning 3.5 stores 4, because Visual
                ' Basic rounds halves to the even number. Assigning a string such as "abc" throws
                ' InvalidCastException before SetField runs.
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal05Column), value, Me.dt760_358.G22_VarDimVal05Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is ReadOnly, so row.G22_VarDimVal05(True) = 3 does not compile. Under
        ''' Option Strict Off a numeric argument is also accepted and converted:
        ''' row.G22_VarDimVal05(0) reads with False, and any other number reads with True.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal05Column), _
                                        Me.dt760_358.G22_VarDimVal05Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A code and its amount, such as G22_VarDimCod06 and G22_VarDimVal06, are read by two
        ''' separate lookups. Nothing here ties them into one read, so a write to the row between
        ''' the two calls splits the pair.
        ''' </summary>
        Public Property G22_VarDimCod06() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod06Column), _
                                        Me.dt760_358.G22_VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod06Column), value, Me.dt760_358.G22_VarDimCod06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every amount getter returns Long. A caller adding several of them, e.g. Val05 + Val06,
        ''' works in 64-bit integer arithmetic, and Visual Basic's default integer overflow check
        ''' throws OverflowException only past Long.MaxValue.
        ''' </summary>
        Public Property G22_VarDimVal06() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal06Column), _
                                        Me.dt760_358.G22_VarDimVal06Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                ' The setter hands the value to SetField without comparing it to the current cell
                ' first, so writing an unchanged value still goes through SetField.
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal06Column), value, Me.dt760_358.G22_VarDimVal06Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing a variable as the flag, row.G22_VarDimVal06(flag), lets one call site read
        ''' either way without an If around two property calls.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal06Column), _
                                        Me.dt760_358.G22_VarDimVal06Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        Public Property G22_VarDimCod07() As String
            Get
                ' GetFieldString receives the cell and the column name but no flag. Whatever it
                ' does with an empty or missing cell is the result every code property returns for
                ' that case.
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod07Column), _
                                        Me.dt760_358.G22_VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod07Column), value, Me.dt760_358.G22_VarDimCod07Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_VarDimVal07 is the last amount column before the alternating numbering breaks at
        ''' Cod08.
        ''' </summary>
        Public Property G22_VarDimVal07() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal07Column), _
                                        Me.dt760_358.G22_VarDimVal07Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal07Column), value, Me.dt760_358.G22_VarDimVal07Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading Val07 with the flag and without it takes two calls. Each call fetches
                ' the cell again, so both reads see the same stored value unless the row changes
                ' between them.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal07Column), _
                                        Me.dt760_358.G22_VarDimVal07Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' There is no G22_VarDimVal08 in this row. The Long slot after Cod08 is G22_TotSpeRapp, so
        ''' a property name built from the number, such as "G22_VarDimVal" &amp; 8, does not exist
        ''' here.
        ''' </summary>
        Public Property G22_VarDimCod08() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod08Column), _
                                        Me.dt760_358.G22_VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod08Column), value, Me.dt760_358.G22_VarDimCod08Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_TotSpeRapp sits among the code and amount columns but follows the amount pattern. It
        ''' is a Long, bridator plain read passes False, and it has a read-only Boolean overload.
        ''' </summary>
        Public Property G22_TotSpeRapp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_TotSpeRappColumn), _
                                        Me.dt760_358.G22_TotSpeRappColumn.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                ' G22_TotSpeRapp is written through the same SetField path as the numbered
                ' amounts, so it follows the same Option Strict Off conversion rules on
                ' assignment.
                Me.SetField(Me(Me.dt760_358.G22_TotSpeRappColumn), value, Me.dt760_358.G22_TotSpeRappColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_TotSpeRapp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_TotSpeRappColumn), _
                                        Me.dt760_358.G22_TotSpeRappColumn.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Numbering resumes with Cod09 and Val09 after the G22_TotSpeRapp slot, and the
        ''' code–amount alternation continues up to Cod13 and Val13.
        ''' </summary>
        Public Property G22_VarDimCod09() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod09Column), _
                                        Me.dt760_358.G22_VarDimCod09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod09Column), value, Me.dt760_358.G22_VarDimCod09Column.ColumnName)
            End Set
        End Property

        Public Property G22_VarDimVal09() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal09Column), _
                                        Me.dt760_358.G22_VarDimVal09Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal09Column), value, Me.dt760_358.G22_VarDimVal09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the one at Val05 only in its column. When a block like this
        ''' is copied, the column reference in the getter must be changed in both places, beside the
        ''' flag.
        ''' </summary>
        Public ReadOnly Property G22_VarDimVal09(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal09Column), _
                                        Me.dt760_358.G22_VarDimVal09Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        Public Property G22_VarDimCod10() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod10Column), _
                                        Me.dt760_358.G22_VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod10Column), value, Me.dt760_358.G22_VarDimCod10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_VarDimVal10 and G22_IrapVirtuale10 are separate columns. The trailing 10 in
        ''' IrapVirtuale10 is part of that name and does not point to this column.
        ''' </summary>
        Public Property G22_VarDimVal10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal10Column), _
                                        Me.dt760_358.G22_VarDimVal10Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal10Column), value, Me.dt760_358.G22_VarDimVal10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal10Column), _
                                        Me.dt760_358.G22_VarDimVal10Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        Public Property G22_VarDimCod11() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod11Column), _
                                        Me.dt760_358.G22_VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod11Column), value, Me.dt760_358.G22_VarDimCod11Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Val11 reads its own column through the same GetFieldlong call as the other amounts, so
        ''' changes to how GetFieldlong handles the flag reach every amount property at once.
        ''' </summary>
        Public Property G22_VarDimVal11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal11Column), _
                                        Me.dt760_358.G22_VarDimVal11Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal11Column), value, Me.dt760_358.G22_VarDimVal11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal11Column), _
                                        Me.dt760_358.G22_VarDimVal11Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod12 and Val12 form a complete pair again, like those from 09 to 13.
        ''' </summary>
        Public Property G22_VarDimCod12() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod12Column), _
                                        Me.dt760_358.G22_VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod12Column), value, Me.dt760_358.G22_VarDimCod12Column.ColumnName)
            End Set
        End Property

        Public Property G22_VarDimVal12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal12Column), _
                                        Me.dt760_358.G22_VarDimVal12Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal12Column), value, Me.dt760_358.G22_VarDimVal12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal12Column), _
                                        Me.dt760_358.G22_VarDimVal12Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        Public Property G22_VarDimCod13() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod13Column), _
                                        Me.dt760_358.G22_VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod13Column), value, Me.dt760_358.G22_VarDimCod13Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_VarDimVal13 is the last numbered amount column in this row. Cod14 and Cod15 are
        ''' followed by differently named Long columns.
        ''' </summary>
        Public Property G22_VarDimVal13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal13Column), _
                                        Me.dt760_358.G22_VarDimVal13Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_VarDimVal13Column), value, Me.dt760_358.G22_VarDimVal13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_VarDimVal13Column), _
                                        Me.dt760_358.G22_VarDimVal13Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' There is no G22_VarDimVal14. The amount slot after Cod14 is G22_IrapVirtuale10, so the
        ''' numbered name for 14 does not exist here.
        ''' </summary>
        Public Property G22_VarDimCod14() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod14Column), _
                                        Me.dt760_358.G22_VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod14Column), value, Me.dt760_358.G22_VarDimCod14Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_IrapVirtuale10 follows the same amount pattern: a read/write Long with False as the
        ''' default flag, plus a read-only overload that passes the caller's flag.
        ''' </summary>
        Public Property G22_IrapVirtuale10() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_IrapVirtuale10Column), _
                                        Me.dt760_358.G22_IrapVirtuale10Column.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dt760_358.G22_IrapVirtuale10Column), value, Me.dt760_358.G22_IrapVirtuale10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property G22_IrapVirtuale10(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other overloads, this one only reads. A value for G22_IrapVirtuale10
                ' can be stored only through the parameterless property above it.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_IrapVirtuale10Column), _
                                        Me.dt760_358.G22_IrapVirtuale10Column.ColumnName, _
                                        bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Cod15 is the last code column. It is followed by G22_IrapDipendente and not by a
        ''' G22_VarDimVal15.
        ''' </summary>
        Public Property G22_VarDimCod15() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_358.G22_VarDimCod15Column), _
                                        Me.dt760_358.G22_VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dt760_358.G22_VarDimCod15Column), value, Me.dt760_358.G22_VarDimCod15Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' G22_IrapDipendente has only the parameterless form. Every read of this column through
        ''' the row therefore passes False.
        ''' </summary>
        Public Property G22_IrapDipendente() As Long
            Get
                ' With no Boolean overload, row.G22_IrapDipendente(True) does not compile. Visual
                ' Basic treats the argument as an index into the returned Long and rejects it, so
                ' a flagged read of this column needs a new overload in the same form as the
                ' others.
                Return Me.GetFieldlong(Me(Me.dt760_358.G22_IrapDipendenteColumn), _
                                        Me.dt760_358.G22_IrapDipendenteColumn.ColumnName, _
                                        False)
            End Get
            Set(ByVal value As Long)
                ' This is the last setter in the row. Like the others, it passes the current cell,
                ' the new value and the column name to SetField, in that order.
                Me.SetField(Me(Me.dt760_358.G22_IrapDipendenteColumn), value, Me.dt760_358.G22_IrapDipendenteColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
