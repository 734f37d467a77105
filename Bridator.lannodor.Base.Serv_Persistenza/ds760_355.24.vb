' Exposes the columns of a _760_355Row as typed properties, so callers read and write the row's
' fields by name rather than through column indexers. Every accessor takes the same path: it takes
' the column object from dt760_355 and gets the row's current value for that column with
' Me(column). It then hands both that value and the column's name to a base helper: GetFieldlong,
' GetFieldShort or GetFieldString for reads, and SetField for writes. Long columns other than
' F121_NoTrasAtt come as an overload pair: a parameterless read-write property whose getter passes
' False, and a read-only form taking bolNegative that passes the caller's flag. Short and String
' columns have only the read-write form.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_355
  Inherits DataSetBase

  Partial Public Class _760_355Row
    Inherits DataRowBase

    ''' <summary>
    ''' F121_NoTrasAtt has only the flagged, read-only form in this class, so it can be read here
    ''' but not assigned.
    ''' </summary>
    Public Overloads ReadOnly Property F121_NoTrasAtt(ByVal bolNegative As Boolean) As Long
      Get
        ' GetFieldlong gets the row's value for the column and the column's name, and its result
        ' is returned unchanged.
        Return GetFieldlong(Me(dt760_355.F121_NoTrasAttColumn), dt760_355.F121_NoTrasAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Overload resolution picks the form by argument list. row.F121_TrasAtt reads with False and
    ''' can be assigned. row.F121_TrasAtt(True) reads with True, and an assignment such as
    ''' row.F121_TrasAtt(True) = 5 is rejected by the compiler because that overload is ReadOnly.
    ''' </summary>
    Public Overloads Property F121_TrasAtt() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F121_TrasAttColumn), dt760_355.F121_TrasAttColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField receives the column's current value, the new value and the column's name. The
        ' name comes from ColumnName rather than a literal, so it always follows the column
        ' object.
        SetField(Me(dt760_355.F121_TrasAttColumn), Value, dt760_355.F121_TrasAttColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Both F121_TrasAtt overloads read the same column and differ only in the third argument, so
    ''' this form called with False returns what the parameterless getter returns.
    ''' </summary>
    Public Overloads ReadOnly Property F121_TrasAtt(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F121_TrasAttColumn), dt760_355.F121_TrasAttColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Each call takes the column object and its name from the same dt760_355 member, so the value
    ''' and the name passed to the helper cannot refer to different columns.
    ''' </summary>
    Public Overloads Property F121Att() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F121AttColumn), dt760_355.F121AttColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F121AttColumn), Value, dt760_355.F121AttColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F121Att(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F121AttColumn), dt760_355.F121AttColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The four F122 accessors (ROLRes, IntPass, IntPassDed, Ecc) are independent Long columns,
    ''' each with both overloads. None of them reads or derives from another.
    ''' </summary>
    Public Overloads Property F122_ROLRes() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_ROLResColumn), dt760_355.F122_ROLResColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F122_ROLResColumn), Value, dt760_355.F122_ROLResColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F122_ROLRes(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_ROLResColumn), dt760_355.F122_ROLResColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F122_IntPass() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_IntPassColumn), dt760_355.F122_IntPassColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F122_IntPassColumn), Value, dt760_355.F122_IntPassColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F122_IntPass(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_IntPassColumn), dt760_355.F122_IntPassColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' When copying an accessor to add a column, change every column reference: two in the getter,
    ''' two in the setter and two in the flagged getter. Leaving any one pointing at a neighbouring
    ''' column makes the property read or write the wrong field.
    ''' </summary>
    Public Overloads Property F122_IntPassDed() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_IntPassDedColumn), dt760_355.F122_IntPassDedColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F122_IntPassDedColumn), Value, dt760_355.F122_IntPassDedColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F122_IntPassDed(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_IntPassDedColumn), dt760_355.F122_IntPassDedColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F122_Ecc() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_EccColumn), dt760_355.F122_EccColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F122_EccColumn), Value, dt760_355.F122_EccColumn.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F122_Ecc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F122_EccColumn), dt760_355.F122_EccColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Short columns are read with GetFieldShort, which takes no flag, so no bolNegative overload
    ''' exists for them.
    ''' </summary>
    Public Overloads Property F123_Interpello_1() As Short
      Get
        Return GetFieldShort(Me(dt760_355.F123_Interpello_1Column), dt760_355.F123_Interpello_1Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_355.F123_Interpello_1Column), Value, dt760_355.F123_Interpello_1Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The _1 group (F123) and the _2 group (F124) have the same layout: one Short column and
    ''' three Long amounts, each amount with bridator read-only flagged overload. A column added to one
    ''' group has no counterpart in the other unless it is added there as well.
    ''' </summary>
    Public Overloads Property F123_CompDedotti_1() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F123_CompDedotti_1Column), dt760_355.F123_CompDedotti_1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F123_CompDedotti_1Column), Value, dt760_355.F123_CompDedotti_1Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F123_CompDedotti_1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F123_CompDedotti_1Column), dt760_355.F123_CompDedotti_1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F123_CredInAzioni_1() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F123_CredInAzioni_1Column), dt760_355.F123_CredInAzioni_1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' Writing CredInAzioni_1 touches only its own column; none of the other F123 values are
        ' recomputed here.
        SetField(Me(dt760_355.F123_CredInAzioni_1Column), Value, dt760_355.F123_CredInAzioni_1Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F123_CredInAzioni_1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F123_CredInAzioni_1Column), dt760_355.F123_CredInAzioni_1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' F123_CredInStrum_1 and F123_CredInAzioni_1 read separate columns, and neither getter
    ''' combines or checks the other.
    ''' </summary>
    Public Overloads Property F123_CredInStrum_1() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F123_CredInStrum_1Column), dt760_355.F123_CredInStrum_1Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F123_CredInStrum_1Column), Value, dt760_355.F123_CredInStrum_1Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F123_CredInStrum_1(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F123_CredInStrum_1Column), dt760_355.F123_CredInStrum_1Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' F124_Interpello_2 mirrors F123_Interpello_1 on its own column. Setting one never changes the
    ''' other, since each accessor reads and writes only its own column.
    ''' </summary>
    Public Overloads Property F124_Interpello_2() As Short
      Get
        Return GetFieldShort(Me(dt760_355.F124_Interpello_2Column), dt760_355.F124_Interpello_2Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_355.F124_Interpello_2Column), Value, dt760_355.F124_Interpello_2Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F124_CompDedotti_2() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F124_CompDedotti_2Column), dt760_355.F124_CompDedotti_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F124_CompDedotti_2Column), Value, dt760_355.F124_CompDedotti_2Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F124_CompDedotti_2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F124_CompDedotti_2Column), dt760_355.F124_CompDedotti_2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F124_CredInAzioni_2() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F124_CredInAzioni_2Column), dt760_355.F124_CredInAzioni_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F124_CredInAzioni_2Column), Value, dt760_355.F124_CredInAzioni_2Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Like the other flagged getters, this one returns Long and has no setter.
    ''' </summary>
    Public Overloads ReadOnly Property F124_CredInAzioni_2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F124_CredInAzioni_2Column), dt760_355.F124_CredInAzioni_2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F124_CredInStrum_2() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F124_CredInStrum_2Column), dt760_355.F124_CredInStrum_2Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F124_CredInStrum_2Column), Value, dt760_355.F124_CredInStrum_2Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F124_CredInStrum_2(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F124_CredInStrum_2Column), dt760_355.F124_CredInStrum_2Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' F130_Art167 is the F130 group's only Short column and has only the read-write form.
    ''' </summary>
    Public Overloads Property F130_Art167() As Short
      Get
        Return GetFieldShort(Me(dt760_355.F130_Art167Column), dt760_355.F130_Art167Column.ColumnName)
      End Get
      Set(ByVal Value As Short)
        SetField(Me(dt760_355.F130_Art167Column), Value, dt760_355.F130_Art167Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' String columns go through GetFieldString with the column's value and name. As with the Short
    ''' columns, there is no flagged overload.
    ''' </summary>
    Public Overloads Property F130_CodIdEst() As String
      Get
        Return GetFieldString(Me(dt760_355.F130_CodIdEstColumn), dt760_355.F130_CodIdEstColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_355.F130_CodIdEstColumn), Value, dt760_355.F130_CodIdEstColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' F130_CodEst and F130_CodIdEst are separate String columns; setting one leaves the other as
    ''' it was.
    ''' </summary>
    Public Overloads Property F130_CodEst() As String
      Get
        Return GetFieldString(Me(dt760_355.F130_CodEstColumn), dt760_355.F130_CodEstColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        SetField(Me(dt760_355.F130_CodEstColumn), Value, dt760_355.F130_CodEstColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The period columns run in descending order: 5, then 4, then 3. Each is a separate Long
    ''' column with the usual pair of overloads, and nothing here links one period to another.
    ''' </summary>
    Public Overloads Property F130_Periodo5() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F130_Periodo5Column), dt760_355.F130_Periodo5Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F130_Periodo5Column), Value, dt760_355.F130_Periodo5Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F130_Periodo5(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F130_Periodo5Column), dt760_355.F130_Periodo5Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F130_Periodo4() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F130_Periodo4Column), dt760_355.F130_Periodo4Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F130_Periodo4Column), Value, dt760_355.F130_Periodo4Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F130_Periodo4(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F130_Periodo4Column), dt760_355.F130_Periodo4Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Overloads Property F130_Periodo3() As Long
      Get
        Return GetFieldlong(Me(dt760_355.F130_Periodo3Column), dt760_355.F130_Periodo3Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        SetField(Me(dt760_355.F130_Periodo3Column), Value, dt760_355.F130_Periodo3Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' This flagged form is read-only, so code that needs to store a Periodo3 value must use the
    ''' parameterless property above.
    ''' </summary>
    Public Overloads ReadOnly Property F130_Periodo3(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_355.F130_Periodo3Column), dt760_355.F130_Periodo3Column.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
