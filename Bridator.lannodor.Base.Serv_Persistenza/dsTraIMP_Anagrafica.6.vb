' Gives typed access to the cells of one _IMP_001Row by pairing each column of dtIMP_001 with a
' property that reads through the base-class helpers GetFieldDec, GetFieldShort or GetFieldString
' and writes through SetField. Every getter and setter passes the cell, found with Me.Item and the
' column object, together with that column's ColumnName. Most decimal columns come in pairs: a
' read-write property that always passes False as the GetFieldDec flag, and a read-only overload
' that lets the caller choose the flag. The properties hold no state of their own, so they can be
' called in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Imports Bridator.lannodor.Base.Serv_Persistenza.DbBase
Imports Bridator.lannodor.Base.Serv_Persistenza.dsTraIMP_Anagrafica
Imports System.Data.SqlDbType


Partial Public Class dsTraIMP_Anagrafica
  Inherits DataSetBase

  Partial Public Class _IMP_001Row
    Inherits DataRowBase

    ''' <summary>
    ''' This property has no setter. The caller's bolNegative is passed unchanged as the third
    ''' GetFieldDec argument, and both the cell and the name come from IRES_1_4Column.
    ''' </summary>
    Public ReadOnly Property IRES_1_4(bolNegative As Boolean) As Decimal
      Get
        ' The cell value and the column name are taken from the same column object, so changing
        ' one without the other would hand GetFieldDec a mismatched pair.
        Return GetFieldDec(Me.Item(dtIMP_001.IRES_1_4Column), dtIMP_001.IRES_1_4Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The getter always passes False as the flag. Write-back goes through SetField with the same
    ''' column, so a value assigned here is what the next read of this cell starts from.
    ''' </summary>
    Public Property IRES_1_5() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.IRES_1_5Column), dtIMP_001.IRES_1_5Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        ' The assigned Decimal goes to SetField along with the cell and its column name. Any
        ' conversion or null handling happens inside SetField, not in this setter.
        SetField(Me.Item(dtIMP_001.IRES_1_5Column), value, dtIMP_001.IRES_1_5Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This overload reads the same column as the parameterless IRES_1_5. Bridator only difference is
    ''' that the caller picks the flag passed to GetFieldDec, so IRES_1_5(False) returns what
    ''' IRES_1_5 returns. Keep both getters on the same column and name if either is changed.
    ''' </summary>
    Public ReadOnly Property IRES_1_5(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.IRES_1_5Column), dtIMP_001.IRES_1_5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' This column follows the same pattern as IRES_1_5. Reads through this parameterless property
    ''' match IRES_1_6(False), because both pass the same cell and name with the same flag.
    ''' </summary>
    Public Property IRES_1_6() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.IRES_1_6Column), dtIMP_001.IRES_1_6Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.IRES_1_6Column), value, dtIMP_001.IRES_1_6Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is the caller-chosen-flag form for IRES_1_6Column. If the column reference here
    ''' changes, it must change in the parameterless pair as well, or the two forms will read
    ''' different cells.
    ''' </summary>
    Public ReadOnly Property IRES_1_6(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.IRES_1_6Column), dtIMP_001.IRES_1_6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' CalcAliIrap is the only Short column among these properties. It reads through GetFieldShort,
    ''' which takes no flag, so there is no overload with a bolNegative argument.
    ''' </summary>
    Public Property CalcAliIrap() As Short
      Get
        ' This passes only the cell and the column name. Unlike the decimal getters, there is no
        ' third argument.
        Return GetFieldShort(Me.Item(dtIMP_001.CalcAliIrapColumn), dtIMP_001.CalcAliIrapColumn.ColumnName)
      End Get
      Set(value As Short)
        ' The Short value reaches SetField through the same call shape that the decimal and string
        ' setters use.
        SetField(Me.Item(dtIMP_001.CalcAliIrapColumn), value, dtIMP_001.CalcAliIrapColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Ali_2_1 through Ali_2_6 repeat one template in which only the column changes. For example,
    ''' Ali_2_1 and Ali_2_1(False) both end in GetFieldDec(cell of Ali_2_1Column, its name, False),
    ''' so they return the same result.
    ''' </summary>
    Public Property Ali_2_1() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_1Column), dtIMP_001.Ali_2_1Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_2_1Column), value, dtIMP_001.Ali_2_1Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Only getters accept the flag. There is no matching setter, so a value is always stored
    ''' through the parameterless Ali_2_1.
    ''' </summary>
    Public ReadOnly Property Ali_2_1(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_1Column), dtIMP_001.Ali_2_1Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' This is the same template applied to Ali_2_2Column. When copying a block to add a column,
    ''' check that all four column references point to the new column.
    ''' </summary>
    Public Property Ali_2_2() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_2Column), dtIMP_001.Ali_2_2Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_2_2Column), value, dtIMP_001.Ali_2_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_2_2(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_2Column), dtIMP_001.Ali_2_2Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ali_2_3() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_3Column), dtIMP_001.Ali_2_3Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_2_3Column), value, dtIMP_001.Ali_2_3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_2_3(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_3Column), dtIMP_001.Ali_2_3Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ali_2_4() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_4Column), dtIMP_001.Ali_2_4Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_2_4Column), value, dtIMP_001.Ali_2_4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_2_4(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_4Column), dtIMP_001.Ali_2_4Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ali_2_5() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_5Column), dtIMP_001.Ali_2_5Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_2_5Column), value, dtIMP_001.Ali_2_5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_2_5(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_5Column), dtIMP_001.Ali_2_5Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ali_2_6() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_6Column), dtIMP_001.Ali_2_6Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_2_6Column), value, dtIMP_001.Ali_2_6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_2_6(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_2_6Column), dtIMP_001.Ali_2_6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The Ali_1_1 to Ali_1_6 block mirrors the Ali_2 block property for property, with each pair
    ''' bound to its own Ali_1_n column.
    ''' </summary>
    Public Property Ali_1_1() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_1Column), dtIMP_001.Ali_1_1Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_1_1Column), value, dtIMP_001.Ali_1_1Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_1_1(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_1Column), dtIMP_001.Ali_1_1Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Ali_1_2() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_2Column), dtIMP_001.Ali_1_2Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_1_2Column), value, dtIMP_001.Ali_1_2Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_1_2(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_2Column), dtIMP_001.Ali_1_2Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Ali_1_3() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_3Column), dtIMP_001.Ali_1_3Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_1_3Column), value, dtIMP_001.Ali_1_3Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_1_3(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_3Column), dtIMP_001.Ali_1_3Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Ali_1_4 keeps the usual split: this form reads with False and writes through SetField, while
    ''' Ali_1_4(bolNegative) only reads.
    ''' </summary>
    Public Property Ali_1_4() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_4Column), dtIMP_001.Ali_1_4Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_1_4Column), value, dtIMP_001.Ali_1_4Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_1_4(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_4Column), dtIMP_001.Ali_1_4Column.ColumnName, bolNegative)
      End Get
    End Property

    Public Property Ali_1_5() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_5Column), dtIMP_001.Ali_1_5Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_1_5Column), value, dtIMP_001.Ali_1_5Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_1_5(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_5Column), dtIMP_001.Ali_1_5Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Ali_1_6 is the last decimal pair in the row. Both of its forms must keep pointing at
    ''' Ali_1_6Column.
    ''' </summary>
    Public Property Ali_1_6() As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_6Column), dtIMP_001.Ali_1_6Column.ColumnName, False)
      End Get
      Set(value As Decimal)
        SetField(Me.Item(dtIMP_001.Ali_1_6Column), value, dtIMP_001.Ali_1_6Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ali_1_6(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me.Item(dtIMP_001.Ali_1_6Column), dtIMP_001.Ali_1_6Column.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' The string columns LiqFall, Codif and DesAt each have a single read-write property and no
    ''' flag overload, because GetFieldString takes only the cell and the name.
    ''' </summary>
    Public Property LiqFall() As String
      Get
        Return GetFieldString(Me.Item(dtIMP_001.LiqFallColumn), dtIMP_001.LiqFallColumn.ColumnName)
      End Get
      Set(value As String)
        ' The string value is handed to SetField unchanged. Any trimming, length limit or null
        ' conversion would depend on SetField, since this setter does none.
        SetField(Me.Item(dtIMP_001.LiqFallColumn), value, dtIMP_001.LiqFallColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Codif reads and writes CodifColumn with the same cell-and-name pattern used for LiqFall.
    ''' </summary>
    Public Property Codif() As String
      Get
        Return GetFieldString(Me.Item(dtIMP_001.CodifColumn), dtIMP_001.CodifColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me.Item(dtIMP_001.CodifColumn), value, dtIMP_001.CodifColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' DesAt is the final accessor of the row class and follows the same string pattern on
    ''' DesAtColumn.
    ''' </summary>
    Public Property DesAt() As String
      Get
        Return GetFieldString(Me.Item(dtIMP_001.DesAtColumn), dtIMP_001.DesAtColumn.ColumnName)
      End Get
      Set(value As String)
        SetField(Me.Item(dtIMP_001.DesAtColumn), value, dtIMP_001.DesAtColumn.ColumnName)
      End Set
    End Property

  End Class

End Class
