' Gives typed access to the fields of one row of the ds760_097 data set: each property of the
' nested row class is bound to one column of dt760_097 and hands reading and writing to helpers
' inherited from DataRowBase. Getters pass the raw cell, fetched with the DataRow indexer keyed by
' the column object, plus that column's name to GetFieldString, GetFieldlong or GetFieldShort.
' Setters pass the same cell, the new value and the column name to SetField. Each Long field is
' exposed twice: a read/write property that always passes False as the extra flag, and a read-only
' overload that forwards the caller's flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_097
    Inherits DataSetBase

    Partial Public Class _760_097Row
        Inherits DataRowBase

        ''' <summary>
        ''' Text fields such as this one are read with GetFieldString. The cell is found through the
        ''' column object rather than a name string, so a column removed or renamed in dt760_097
        ''' stops these accessors from compiling instead of failing at run time.
        ''' </summary>
        Public Property AnnoG2() As String
            Get
                ' Me(column) returns the cell as Object, which for an unset field can be DBNull;
                ' turning it into a String is left entirely to GetFieldString.
                Return GetFieldString(Me(dt760_097.AnnoG2Column), dt760_097.AnnoG2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter assigns nothing itself. It passes the current cell, the new value and
                ' the column name to SetField, so whatever storing and conversion happens is done
                ' there, the same way for every property in this class.
                SetField(Me(dt760_097.AnnoG2Column), Value, dt760_097.AnnoG2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This uses the same pattern as AnnoG2, bound to its own column. When copying a property,
        ''' switch all three references (the cell, the SetField cell and ColumnName) to the new
        ''' column, or reads and writes will target different fields.
        ''' </summary>
        Public Property AnnoG3() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoG3Column), dt760_097.AnnoG3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoG3Column), Value, dt760_097.AnnoG3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Numeric fields come in pairs with the overload below. This parameterless form is
        ''' read/write and fixes the flag passed to GetFieldlong at False, so DiCuiCredG6 makes
        ''' exactly the same call as DiCuiCredG6(False).
        ''' </summary>
        Public Property DiCuiCredG6() As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiCredG6Column), dt760_097.DiCuiCredG6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.DiCuiCredG6Column), Value, dt760_097.DiCuiCredG6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This read-only overload differs only by its Boolean parameter, which is forwarded
        ''' unchanged to GetFieldlong; what the flag changes in the returned number is decided
        ''' there. It has no setter, so writes always go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property DiCuiCredG6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.DiCuiCredG6Column), dt760_097.DiCuiCredG6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AnnoVendG6() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoVendG6Column), dt760_097.AnnoVendG6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoVendG6Column), Value, dt760_097.AnnoVendG6Column.ColumnName)
            End Set
        End Property
        Public Property AnnoI2() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoI2Column), dt760_097.AnnoI2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoI2Column), Value, dt760_097.AnnoI2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value is kept and returned as a String like the other text fields. This accessor
        ''' does no parsing or format check, so callers get exactly what GetFieldString produces
        ''' from the cell.
        ''' </summary>
        Public Property DatPresDichI2() As String
            Get
                Return GetFieldString(Me(dt760_097.DatPresDichI2Column), dt760_097.DatPresDichI2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.DatPresDichI2Column), Value, dt760_097.DatPresDichI2Column.ColumnName)
            End Set
        End Property
        Public Property AnnoI5() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoI5Column), dt760_097.AnnoI5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoI5Column), Value, dt760_097.AnnoI5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is also a plain String field; no validation of its content happens here.
        ''' </summary>
        Public Property NoTrasfF24I9() As String
            Get
                Return GetFieldString(Me(dt760_097.NoTrasfF24I9Column), dt760_097.NoTrasfF24I9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.NoTrasfF24I9Column), Value, dt760_097.NoTrasfF24I9Column.ColumnName)
            End Set
        End Property
        Public Property AnnoI9() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoI9Column), dt760_097.AnnoI9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoI9Column), Value, dt760_097.AnnoI9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every Long pair in this class, renaming or removing one member of the pair
        ''' leaves the other still compiling, so both must be changed together.
        ''' </summary>
        Public Property CredSpettL3() As Long
            Get
                Return GetFieldlong(Me(dt760_097.CredSpettL3Column), dt760_097.CredSpettL3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.CredSpettL3Column), Value, dt760_097.CredSpettL3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, CredSpettL3 and CredSpettL3(False) make identical GetFieldlong calls, while
        ''' CredSpettL3(True) differs only in the flag argument.
        ''' </summary>
        Public ReadOnly Property CredSpettL3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.CredSpettL3Column), dt760_097.CredSpettL3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AnnoL8() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoL8Column), dt760_097.AnnoL8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoL8Column), Value, dt760_097.AnnoL8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' CredCedM2 and AnnoM2 below share a suffix, but each is read and written on its own
        ''' column. Nothing here keeps the two consistent.
        ''' </summary>
        Public Property CredCedM2() As Long
            Get
                Return GetFieldlong(Me(dt760_097.CredCedM2Column), dt760_097.CredCedM2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.CredCedM2Column), Value, dt760_097.CredCedM2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredCedM2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.CredCedM2Column), dt760_097.CredCedM2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AnnoM2() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoM2Column), dt760_097.AnnoM2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoM2Column), Value, dt760_097.AnnoM2Column.ColumnName)
            End Set
        End Property
        Public Property AnnoM4() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoM4Column), dt760_097.AnnoM4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoM4Column), Value, dt760_097.AnnoM4Column.ColumnName)
            End Set
        End Property
        Public Property AnnoM5() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoM5Column), dt760_097.AnnoM5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoM5Column), Value, dt760_097.AnnoM5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RataIM5, RataIIM5 and RataIIIM5 are three parallel columns with identical accessor
        ''' pairs. Each reads and writes only its own column, so no relation or total between them
        ''' is enforced here.
        ''' </summary>
        Public Property RataIM5() As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIM5Column), dt760_097.RataIM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.RataIM5Column), Value, dt760_097.RataIM5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIM5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIM5Column), dt760_097.RataIM5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIIM5() As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIIM5Column), dt760_097.RataIIM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.RataIIM5Column), Value, dt760_097.RataIIM5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged overload exists for each of the three M5 values. Each forwards the caller's
        ''' flag only to its own GetFieldlong call.
        ''' </summary>
        Public ReadOnly Property RataIIM5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIIM5Column), dt760_097.RataIIM5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIIIM5() As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIIIM5Column), dt760_097.RataIIIM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.RataIIIM5Column), Value, dt760_097.RataIIIM5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataIIIM5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIIIM5Column), dt760_097.RataIIIM5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property AnnoM9() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoM9Column), dt760_097.AnnoM9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoM9Column), Value, dt760_097.AnnoM9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Text fields keep no default of their own; the result for an unset cell depends solely on
        ''' GetFieldString.
        ''' </summary>
        Public Property AnnoN1() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoN1Column), dt760_097.AnnoN1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoN1Column), Value, dt760_097.AnnoN1Column.ColumnName)
            End Set
        End Property
        Public Property AnnoPrecL3() As String
            Get
                Return GetFieldString(Me(dt760_097.AnnoPrecL3Column), dt760_097.AnnoPrecL3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_097.AnnoPrecL3Column), Value, dt760_097.AnnoPrecL3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the only Short field. GetFieldShort takes no flag, so unlike the Long fields it
        ''' has no overload, and the value read is whatever GetFieldShort converts from the cell.
        ''' </summary>
        Public Property NumRate3L() As Short
            Get
                Return GetFieldShort(Me(dt760_097.NumRate3LColumn), dt760_097.NumRate3LColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_097.NumRate3LColumn), Value, dt760_097.NumRate3LColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' RataI3L, RataII3L and RataIII3L repeat the three-column layout of the M5 group.
        ''' NumRate3L is not consulted by these accessors, so nothing here ties how many of them are
        ''' filled to that count.
        ''' </summary>
        Public Property RataI3L() As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataI3LColumn), dt760_097.RataI3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.RataI3LColumn), Value, dt760_097.RataI3LColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataI3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataI3LColumn), dt760_097.RataI3LColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataII3L() As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataII3LColumn), dt760_097.RataII3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.RataII3LColumn), Value, dt760_097.RataII3LColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property RataII3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataII3LColumn), dt760_097.RataII3LColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property RataIII3L() As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIII3LColumn), dt760_097.RataIII3LColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_097.RataIII3LColumn), Value, dt760_097.RataIII3LColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the last accessor of the row. The flagged overloads are read-only throughout, so
        ''' this value can only be stored through the parameterless RataIII3L setter.
        ''' </summary>
        Public ReadOnly Property RataIII3L(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_097.RataIII3LColumn), dt760_097.RataIII3LColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
