' Typed accessors on a row of the ds760_355 data set, pairing a String code column with a Long
' value column for each numbered suffix. Every getter reads the raw cell through the row's
' indexer, using the column object held on dt760_355. It then hands that cell and the column's
' name to GetFieldString or GetFieldlong from the base row class, so turning a stored Object into
' the returned String or Long is left to those helpers. Setters skip the helpers and write the
' typed value straight into the same column. Each Long column also has a read-only overload that
' forwards bolNegative as a third argument to GetFieldlong.
Partial Public Class ds760_355
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' This accessor has no setter and only reads the cell. The flag changes nothing in this class
    ''' beyond being the extra argument handed to GetFieldlong.
    ''' </summary>
    Public ReadOnly Property F55_VarDimVal04(bolNegative as Boolean) As Long
      Get
        ' The column object and bridator name are passed as a pair, and both must refer to the same
        ' column. Keep them in step whenever this pattern is copied for another suffix.
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal04Column), dt760_355.F55_VarDimVal04Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The getter and setter use the same column object, so a value stored by the setter is exactly
    ''' what the next read passes to GetFieldString.
    ''' </summary>
    Public Property F55_VarDimCod05 As String
      Get
        ' Me(column) yields the stored Object, which is DBNull.Value for an empty cell under
        ' DataRow rules. Whatever String comes back for that case is decided inside
        ' GetFieldString.
        Return GetFieldString(Me(dt760_355.F55_VarDimCod05Column), dt760_355.F55_VarDimCod05Column.ColumnName)
      End Get
      Set(Value As String)
        ' Value and value are one identifier because VB is case-insensitive. The write goes
        ' straight into the DataRow indexer, so nothing here mirrors the read-side helper, and any
        ' conversion is the DataRow's own.
        Me(dt760_355.F55_VarDimCod05Column) = value
      End Set
    End Property
    ''' <summary>
    ''' Plain form of the 05 value column, used for both reads and writes. It calls the two-argument
    ''' GetFieldlong, unlike the bolNegative overload further down.
    ''' </summary>
    Public Property F55_VarDimVal05 As Long
      Get
        ' Returns whatever GetFieldlong produces from the raw cell. No defaulting or range check
        ' happens in this property.
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal05Column), dt760_355.F55_VarDimVal05Column.ColumnName)
      End Get
      Set(Value As Long)
        ' On a row attached to a table, this assignment raises the DataTable's ColumnChanging and
        ' ColumnChanged events. It also moves an Unchanged row to Modified, so even rewriting the
        ' same number can mark the row for saving.
        Me(dt760_355.F55_VarDimVal05Column) = value
      End Set
    End Property
    ''' <summary>
    ''' VB lets this property share bridator name with the read-write one because bridator parameter list
    ''' differs. It has no setter, so bolNegative only affects reading, and writes always go through
    ''' the parameterless form.
    ''' </summary>
    Public ReadOnly Property F55_VarDimVal05(bolNegative as Boolean) As Long
      Get
        ' Identical to the plain getter except for the third argument, so the two forms can return
        ' different results only through GetFieldlong's handling of bolNegative.
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal05Column), dt760_355.F55_VarDimVal05Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The 06 pair repeats the 05 pattern exactly. A change to how one pair reads or writes has to
    ''' be copied to every pair to keep them consistent.
    ''' </summary>
    Public Property F55_VarDimCod06 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod06Column), dt760_355.F55_VarDimCod06Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod06Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal06 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal06Column), dt760_355.F55_VarDimVal06Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal06Column) = value
      End Set
    End Property
    ''' <summary>
    ''' Overload resolution picks by arguments: row.F55_VarDimVal06 binds to the read-write
    ''' property, and row.F55_VarDimVal06(True) binds to this one. Writing row.F55_VarDimVal06(True)
    ''' = 5 does not compile because this form has no setter.
    ''' </summary>
    Public ReadOnly Property F55_VarDimVal06(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal06Column), dt760_355.F55_VarDimVal06Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Each ColumnName reference must match a column member on dt760_355, or the class fails to
    ''' compile, so renaming a column means editing both places on each line.
    ''' </summary>
    Public Property F55_VarDimCod07 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod07Column), dt760_355.F55_VarDimCod07Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod07Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal07 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal07Column), dt760_355.F55_VarDimVal07Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal07Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal07(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal07Column), dt760_355.F55_VarDimVal07Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Same code/value layout as the pairs above. The code column is read through GetFieldString
    ''' and the value column through GetFieldlong.
    ''' </summary>
    Public Property F55_VarDimCod08 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod08Column), dt760_355.F55_VarDimCod08Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod08Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal08 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal08Column), dt760_355.F55_VarDimVal08Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal08Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal08(bolNegative as Boolean) As Long
      Get
        ' Passing False or True here reaches GetFieldlong unchanged, so callers choose the
        ' behaviour per read rather than per row.
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal08Column), dt760_355.F55_VarDimVal08Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' From 11 onwards the accessors follow the same three-member pattern: a code property, a
    ''' read-write value property and a read-only value overload.
    ''' </summary>
    Public Property F55_VarDimCod11 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod11Column), dt760_355.F55_VarDimCod11Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod11Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal11 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal11Column), dt760_355.F55_VarDimVal11Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal11Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal11(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal11Column), dt760_355.F55_VarDimVal11Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F55_VarDimCod12 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod12Column), dt760_355.F55_VarDimCod12Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod12Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal12 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal12Column), dt760_355.F55_VarDimVal12Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal12Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal12(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal12Column), dt760_355.F55_VarDimVal12Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' As with the other code columns, an empty cell is still fetched through the indexer and
    ''' resolved only by GetFieldString.
    ''' </summary>
    Public Property F55_VarDimCod13 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod13Column), dt760_355.F55_VarDimCod13Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod13Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal13 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal13Column), dt760_355.F55_VarDimVal13Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal13Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal13(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal13Column), dt760_355.F55_VarDimVal13Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F55_VarDimCod14 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod14Column), dt760_355.F55_VarDimCod14Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod14Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal14 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal14Column), dt760_355.F55_VarDimVal14Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal14Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal14(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal14Column), dt760_355.F55_VarDimVal14Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Writing this code column directly through the indexer means validation or trimming must be
    ''' applied by callers or by table-level handlers.
    ''' </summary>
    Public Property F55_VarDimCod15 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod15Column), dt760_355.F55_VarDimCod15Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod15Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal15 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal15Column), dt760_355.F55_VarDimVal15Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal15Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal15(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal15Column), dt760_355.F55_VarDimVal15Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property F55_VarDimCod16 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod16Column), dt760_355.F55_VarDimCod16Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod16Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal16 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal16Column), dt760_355.F55_VarDimVal16Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal16Column) = value
      End Set
    End Property
    Public ReadOnly Property F55_VarDimVal16(bolNegative as Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal16Column), dt760_355.F55_VarDimVal16Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Last code column in the row. It is read and written exactly like the earlier ones.
    ''' </summary>
    Public Property F55_VarDimCod17 As String
      Get
        Return GetFieldString(Me(dt760_355.F55_VarDimCod17Column), dt760_355.F55_VarDimCod17Column.ColumnName)
      End Get
      Set(Value As String)
        Me(dt760_355.F55_VarDimCod17Column) = value
      End Set
    End Property
    Public Property F55_VarDimVal17 As Long
      Get
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal17Column), dt760_355.F55_VarDimVal17Column.ColumnName)
      End Get
      Set(Value As Long)
        Me(dt760_355.F55_VarDimVal17Column) = value
      End Set
    End Property
    ''' <summary>
    ''' Final read-only overload. Like the others, it shares its name with the read-write
    ''' F55_VarDimVal17 above and differs only by the Boolean parameter.
    ''' </summary>
    Public ReadOnly Property F55_VarDimVal17(bolNegative as Boolean) As Long
      Get
        ' Same call as the getter in F55_VarDimVal17 plus bolNegative. Edits to either getter
        ' should keep their column arguments identical so both forms read the same cell.
        Return GetFieldlong(Me(dt760_355.F55_VarDimVal17Column), dt760_355.F55_VarDimVal17Column.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
