' Gives typed access to pairs of code and value cells on a row of the 760_021 table, one pair per
' numbered slot. Each slot has a String property, a Long property and a read-only Long overload
' that takes a Boolean. Every getter indexes the row by a column object from dt760_021 and passes
' the raw cell and that column's name to a DataRowBase helper. Every setter passes the current
' cell, the new value and the column name to SetField. No accessor keeps state of its own, so the
' row's cells are the only shared data and the accessors can be called in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_021
    Inherits DataSetBase

    Partial Public Class _760_021Row
        Inherits DataRowBase

        ''' <summary>
        ''' Code side of slot 04, read and written as text, while bridator partner C6VarDimVal04 is
        ''' numeric.
        ''' </summary>
        Property C6VarDimCod04() As String
            Get
                ' The cell is fetched with the DataRow indexer by column, and bridator value goes to
                ' the base helper together with the column name. No DBNull check is made here, so
                ' what an empty cell returns is decided by GetFieldString.
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod04Column), Me.dt760_021.C6VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The current cell value, the new text and the column name all go to SetField.
                ' This line never assigns to Me(...) itself, so whether and how the cell changes,
                ' and what a Nothing value becomes, is decided by SetField.
                Me.SetField(Me(Me.dt760_021.C6VarDimCod04Column), Value, Me.dt760_021.C6VarDimCod04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Numeric side of slot 04, paired with C6VarDimCod04 by bridator suffix. Suffixes here skip
        ''' numbers, so a slot exists on the row only if bridator properties appear in this class.
        ''' </summary>
        Property C6VarDimVal04() As Long
            Get
                ' The third argument is fixed at False here. Only the Boolean overload lets a
                ' caller pass True, and both paths read the same column.
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal04Column), Me.dt760_021.C6VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives a Long here and a String in the Cod setters, so it must accept
                ' both types in the same argument position.
                Me.SetField(Me(Me.dt760_021.C6VarDimVal04Column), Value, Me.dt760_021.C6VarDimVal04Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of C6VarDimVal04, chosen by bridator Boolean argument. Writes still go
        ''' through the parameterless property. Calling it with False reads the same way the
        ''' parameterless getter does, because both reach GetFieldlong with the same arguments.
        ''' </summary>
        ReadOnly Property C6VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed through unchanged. This property only chooses the column,
                ' and what the flag does to the result is decided inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal04Column), Me.dt760_021.C6VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 26 repeats the slot 04 set of three: a string code, a Long value and a Boolean
        ''' overload of the value, each bound to a column of its own.
        ''' </summary>
        Property C6VarDimCod26() As String
            Get
                ' Every accessor names its column twice, once to index the row and once for
                ' ColumnName. Both must name the same column, or the helper would read one cell
                ' while reporting another column's name.
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod26Column), Me.dt760_021.C6VarDimCod26Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod26Column), Value, Me.dt760_021.C6VarDimCod26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flag is fixed at False, as in every parameterless Val getter in this class, so all
        ''' default numeric reads behave the same.
        ''' </summary>
        Property C6VarDimVal26() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal26Column), Me.dt760_021.C6VarDimVal26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The write goes through the same SetField call shape as slot 04, so any rule
                ' SetField applies to Long values applies to every slot equally.
                Me.SetField(Me(Me.dt760_021.C6VarDimVal26Column), Value, Me.dt760_021.C6VarDimVal26Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets this share the name C6VarDimVal26 because its Boolean parameter gives it a
        ''' different signature. A call with an argument binds here, and one without binds to the
        ''' read-write property.
        ''' </summary>
        ReadOnly Property C6VarDimVal26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal26Column), Me.dt760_021.C6VarDimVal26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 27 follows the same pattern, with all six column references pointing at the 27
        ''' columns.
        ''' </summary>
        Property C6VarDimCod27() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod27Column), Me.dt760_021.C6VarDimCod27Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod27Column), Value, Me.dt760_021.C6VarDimCod27Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal27() As Long
            Get
                ' Reading this property is equivalent to calling C6VarDimVal27(False), since both
                ' reach GetFieldlong with identical arguments.
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal27Column), Me.dt760_021.C6VarDimVal27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal27Column), Value, Me.dt760_021.C6VarDimVal27Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal27(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal27Column), Me.dt760_021.C6VarDimVal27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 28 is the same set of three accessors, bound to its own code and value columns.
        ''' </summary>
        Property C6VarDimCod28() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod28Column), Me.dt760_021.C6VarDimCod28Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod28Column), Value, Me.dt760_021.C6VarDimCod28Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal28() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal28Column), Me.dt760_021.C6VarDimVal28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing a Long here does not touch the C6VarDimCod28 cell. The code and the
                ' value of a slot are stored and set independently.
                Me.SetField(Me(Me.dt760_021.C6VarDimVal28Column), Value, Me.dt760_021.C6VarDimVal28Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal28(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal28Column), Me.dt760_021.C6VarDimVal28Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 29 is the same set of three, bound to the 29 columns.
        ''' </summary>
        Property C6VarDimCod29() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod29Column), Me.dt760_021.C6VarDimCod29Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod29Column), Value, Me.dt760_021.C6VarDimCod29Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal29() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal29Column), Me.dt760_021.C6VarDimVal29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal29Column), Value, Me.dt760_021.C6VarDimVal29Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal29(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal29Column), Me.dt760_021.C6VarDimVal29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slots 34 to 38 follow the same three-accessor pattern. Each one resolves bridator own column
        ''' on dt760_021, so renaming a column means changing both the column reference and the name
        ''' passed to the helper.
        ''' </summary>
        Property C6VarDimCod34() As String
            Get
                ' The string read for slot 34 uses only GetFieldString, so any trimming, padding
                ' or empty-cell handling applied to the text comes from that helper, not from this
                ' property.
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod34Column), Me.dt760_021.C6VarDimCod34Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod34Column), Value, Me.dt760_021.C6VarDimCod34Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The value side of slot 34 is read with the flag False, like the other default getters.
        ''' </summary>
        Property C6VarDimVal34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal34Column), Me.dt760_021.C6VarDimVal34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal34Column), Value, Me.dt760_021.C6VarDimVal34Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal34(ByVal bolNegative As Boolean) As Long
            Get
                ' For example, row.C6VarDimVal34(True) becomes GetFieldlong(cell, name of the 34
                ' value column, True), while row.C6VarDimVal34 makes the same call with False. The
                ' cell and the name are identical, and only the flag differs.
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal34Column), Me.dt760_021.C6VarDimVal34Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 35 is the same set of three, bound to the 35 columns.
        ''' </summary>
        Property C6VarDimCod35() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod35Column), Me.dt760_021.C6VarDimCod35Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod35Column), Value, Me.dt760_021.C6VarDimCod35Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal35Column), Me.dt760_021.C6VarDimVal35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal35Column), Value, Me.dt760_021.C6VarDimVal35Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal35Column), Me.dt760_021.C6VarDimVal35Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 36 is the same set of three, bound to the 36 columns.
        ''' </summary>
        Property C6VarDimCod36() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod36Column), Me.dt760_021.C6VarDimCod36Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod36Column), Value, Me.dt760_021.C6VarDimCod36Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal36() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal36Column), Me.dt760_021.C6VarDimVal36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal36Column), Value, Me.dt760_021.C6VarDimVal36Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal36Column), Me.dt760_021.C6VarDimVal36Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 37 is the same set of three, bound to the 37 columns.
        ''' </summary>
        Property C6VarDimCod37() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod37Column), Me.dt760_021.C6VarDimCod37Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod37Column), Value, Me.dt760_021.C6VarDimCod37Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal37Column), Me.dt760_021.C6VarDimVal37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal37Column), Value, Me.dt760_021.C6VarDimVal37Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal37Column), Me.dt760_021.C6VarDimVal37Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 38 is the same set of three, bound to the 38 columns.
        ''' </summary>
        Property C6VarDimCod38() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod38Column), Me.dt760_021.C6VarDimCod38Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod38Column), Value, Me.dt760_021.C6VarDimCod38Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal38() As Long
            Get
                ' As in every slot, a numeric read passes the raw cell as returned by the row
                ' indexer. Any conversion to Long is done by GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal38Column), Me.dt760_021.C6VarDimVal38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_021.C6VarDimVal38Column), Value, Me.dt760_021.C6VarDimVal38Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal38Column), Me.dt760_021.C6VarDimVal38Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 41 keeps the same pattern. Bridator column name is taken from the column object, not
        ''' from a literal, so it stays in step with the table definition.
        ''' </summary>
        Property C6VarDimCod41() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod41Column), Me.dt760_021.C6VarDimCod41Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dt760_021.C6VarDimCod41Column), Value, Me.dt760_021.C6VarDimCod41Column.ColumnName)
            End Set
        End Property

        Property C6VarDimVal41() As Long
            Get
                ' Slot 41's numeric getter keeps the fixed False flag. Callers that need the other
                ' reading must use the Boolean overload below.
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal41Column), Me.dt760_021.C6VarDimVal41Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter takes no flag, so a value is always written the same way whichever
                ' read overload is later used on it.
                Me.SetField(Me(Me.dt760_021.C6VarDimVal41Column), Value, Me.dt760_021.C6VarDimVal41Column.ColumnName)
            End Set
        End Property

        ReadOnly Property C6VarDimVal41(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_021.C6VarDimVal41Column), Me.dt760_021.C6VarDimVal41Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Slot 42 is exposed in this class through its string code property, read and written like
        ''' the other Cod properties.
        ''' </summary>
        Property C6VarDimCod42() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_021.C6VarDimCod42Column), Me.dt760_021.C6VarDimCod42Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The write is handed to SetField with the column name, so the same column object
                ' must serve both for indexing and for naming, as in every setter above.
                Me.SetField(Me(Me.dt760_021.C6VarDimCod42Column), Value, Me.dt760_021.C6VarDimCod42Column.ColumnName)
            End Set
        End Property

    End Class


End Class
