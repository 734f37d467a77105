' Gives typed access to the cells of one row of the dt760_355 table. Each code column gets a
' read/write String property, and each numeric value column gets a read/write Long property plus a
' read-only overload that takes a Boolean flag. Every accessor gets its DataColumn from dt760_355,
' indexes the row with it to reach the cell, and passes that cell and the column's name to a
' helper inherited from DataRowBase, so all conversion happens in those helpers. The accessors
' keep no state of their own; the row's cells hold all of it.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase




Partial Public Class ds760_355
  Inherits DataSetBase
  Partial Public Class _760_355Row
    Inherits DataRowBase

#Region " Column: F55_VarDimVal47 "


    ''' <summary>
    ''' Read-only form. The caller's bolNegative is forwarded unchanged as the third argument of
    ''' GetFieldlong, and only that helper decides how the flag shapes the returned Long. This
    ''' overload has no setter.
    ''' </summary>
    Public Overloads ReadOnly Property F55_VarDimVal47(ByVal bolNegative As Boolean) As Long

      Get
        ' Me(column) is the DataRow indexer taking a DataColumn object, so the cell is located by
        ' the column object itself, not by the name string passed next to it.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal47Column), Me.dt760_355.F55_VarDimVal47Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod48 "

    ''' <summary>
    ''' Code column of the 48 pair. Callers receive whatever GetFieldString makes of the raw cell
    ''' object, not the object itself.
    ''' </summary>
    Public Property F55_VarDimCod48() As String
      Get
        ' The column object selects the cell, and bridator ColumnName is passed separately to the
        ' helper. A new accessor must take both from the same column, or the name handed to the
        ' helper will not match the cell actually read.
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod48Column), Me.dt760_355.F55_VarDimCod48Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        ' The setter names the same column as the getter, so reads and writes address one cell.
        ' The write is routed through SetField rather than by assigning the cell directly.
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod48Column), Value, Me.dt760_355.F55_VarDimCod48Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The read/write form hard-codes False as the flag. Reading F55_VarDimVal48 therefore makes
    ''' exactly the same GetFieldlong call as reading F55_VarDimVal48(False).
    ''' </summary>
    Public Overloads Property F55_VarDimVal48() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal48Column), Me.dt760_355.F55_VarDimVal48Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The setter takes no flag. The Long goes to SetField as given, so whatever the flag does
        ' on read has no counterpart on write.
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal48Column), Value, Me.dt760_355.F55_VarDimVal48Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Passing True or False can change the result only inside GetFieldlong, because this code does
    ''' nothing else with the flag.
    ''' </summary>
    Public Overloads ReadOnly Property F55_VarDimVal48(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal48Column), Me.dt760_355.F55_VarDimVal48Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod49 "

    ''' <summary>
    ''' Same code pattern as the 48 pair. When copying a region, every accessor must have all three
    ''' column references changed, or one half of an accessor will touch another column.
    ''' </summary>
    Public Property F55_VarDimCod49() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod49Column), Me.dt760_355.F55_VarDimCod49Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod49Column), Value, Me.dt760_355.F55_VarDimCod49Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' If F55_VarDimVal49 holds 7, both this getter and F55_VarDimVal49(False) hand that same cell
    ''' to GetFieldlong and so return the same result.
    ''' </summary>
    Public Overloads Property F55_VarDimVal49() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal49Column), Me.dt760_355.F55_VarDimVal49Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal49Column), Value, Me.dt760_355.F55_VarDimVal49Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal49(ByVal bolNegative As Boolean) As Long

      Get
        ' Only this overload lets a caller pass True. The plain property can never do so.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal49Column), Me.dt760_355.F55_VarDimVal49Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod50 "

    ''' <summary>
    ''' Code column of the 50 pair. The getter and setter both go through F55_VarDimCod50Column.
    ''' </summary>
    Public Property F55_VarDimCod50() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod50Column), Me.dt760_355.F55_VarDimCod50Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod50Column), Value, Me.dt760_355.F55_VarDimCod50Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal50() As Long
      Get
        ' The False here must stay in step with the other value getters, so that each plain
        ' property matches its overload called with False.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal50Column), Me.dt760_355.F55_VarDimVal50Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal50Column), Value, Me.dt760_355.F55_VarDimVal50Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal50(ByVal bolNegative As Boolean) As Long

      Get
        ' Read-only. To change the value, assign the parameterless F55_VarDimVal50.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal50Column), Me.dt760_355.F55_VarDimVal50Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod52 "

    ''' <summary>
    ''' Code column of the 52 pair. Its region follows the same layout as the others: one code
    ''' property, then the two value forms.
    ''' </summary>
    Public Property F55_VarDimCod52() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod52Column), Me.dt760_355.F55_VarDimCod52Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod52Column), Value, Me.dt760_355.F55_VarDimCod52Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal52() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal52Column), Me.dt760_355.F55_VarDimVal52Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' SetField receives the cell reached through F55_VarDimVal52Column, so a write cannot land
        ' in the code column of the same pair.
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal52Column), Value, Me.dt760_355.F55_VarDimVal52Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' The bolNegative overload for F55_VarDimVal52 reads the same cell as the property above and
    ''' differs only in the flag it passes.
    ''' </summary>
    Public Overloads ReadOnly Property F55_VarDimVal52(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal52Column), Me.dt760_355.F55_VarDimVal52Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod53 "

    ''' <summary>
    ''' Code column of the 53 pair. It is reached only through F55_VarDimCod53Column.
    ''' </summary>
    Public Property F55_VarDimCod53() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod53Column), Me.dt760_355.F55_VarDimCod53Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod53Column), Value, Me.dt760_355.F55_VarDimCod53Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal53() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal53Column), Me.dt760_355.F55_VarDimVal53Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal53Column), Value, Me.dt760_355.F55_VarDimVal53Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' A caller wanting the default behaviour can use the plain property, which is equivalent to
    ''' passing False here.
    ''' </summary>
    Public Overloads ReadOnly Property F55_VarDimVal53(ByVal bolNegative As Boolean) As Long

      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal53Column), Me.dt760_355.F55_VarDimVal53Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: Filler03 "

    ''' <summary>
    ''' Filler03 is a String column handled exactly like the code columns. Its value goes through
    ''' GetFieldString and SetField unchanged by this class.
    ''' </summary>
    Public Property Filler03() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.Filler03Column), Me.dt760_355.Filler03Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.Filler03Column), Value, Me.dt760_355.Filler03Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Filler04 is a Long column read through GetFieldlong with False, the same as the numbered
    ''' value columns.
    ''' </summary>
    Public Overloads Property Filler04() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.Filler04Column), Me.dt760_355.Filler04Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.Filler04Column), Value, Me.dt760_355.Filler04Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Filler04 follows the numbered value pattern exactly, so it also needs Overloads on both of
    ''' bridator forms.
    ''' </summary>
    Public Overloads ReadOnly Property Filler04(ByVal bolNegative As Boolean) As Long

      Get
        ' Forwards bolNegative for Filler04Column in the same way as the numbered overloads.
        Return Me.GetFieldlong(Me(Me.dt760_355.Filler04Column), Me.dt760_355.Filler04Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod55 "

    ''' <summary>
    ''' Code column of the 55 pair. Its accessors repeat the pattern above with
    ''' F55_VarDimCod55Column.
    ''' </summary>
    Public Property F55_VarDimCod55() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod55Column), Me.dt760_355.F55_VarDimCod55Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod55Column), Value, Me.dt760_355.F55_VarDimCod55Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal55() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal55Column), Me.dt760_355.F55_VarDimVal55Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal55Column), Value, Me.dt760_355.F55_VarDimVal55Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal55(ByVal bolNegative As Boolean) As Long

      Get
        ' If the cell held 12, F55_VarDimVal55(True) and F55_VarDimVal55(False) both hand 12 to
        ' GetFieldlong. Any difference between them comes from the helper.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal55Column), Me.dt760_355.F55_VarDimVal55Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod56 "

    ''' <summary>
    ''' Code column of the 56 pair.
    ''' </summary>
    Public Property F55_VarDimCod56() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod56Column), Me.dt760_355.F55_VarDimCod56Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod56Column), Value, Me.dt760_355.F55_VarDimCod56Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal56() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal56Column), Me.dt760_355.F55_VarDimVal56Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal56Column), Value, Me.dt760_355.F55_VarDimVal56Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal56(ByVal bolNegative As Boolean) As Long

      Get
        ' Read-only flag overload for F55_VarDimVal56. Writes go through the parameterless
        ' property.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal56Column), Me.dt760_355.F55_VarDimVal56Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod57 "

    ''' <summary>
    ''' Code column of the 57 pair. The accessors carry no validation here, so any limits on the
    ''' value must come from the helpers or the table's column settings.
    ''' </summary>
    Public Property F55_VarDimCod57() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod57Column), Me.dt760_355.F55_VarDimCod57Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod57Column), Value, Me.dt760_355.F55_VarDimCod57Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal57() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal57Column), Me.dt760_355.F55_VarDimVal57Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal57Column), Value, Me.dt760_355.F55_VarDimVal57Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal57(ByVal bolNegative As Boolean) As Long

      Get
        ' Reads F55_VarDimVal57Column with the caller's flag. Like every overload in this class,
        ' it never writes.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal57Column), Me.dt760_355.F55_VarDimVal57Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod58 "

    ''' <summary>
    ''' Code column of the 58 pair.
    ''' </summary>
    Public Property F55_VarDimCod58() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod58Column), Me.dt760_355.F55_VarDimCod58Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod58Column), Value, Me.dt760_355.F55_VarDimCod58Column.ColumnName)
      End Set
    End Property

    Public Overloads Property F55_VarDimVal58() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal58Column), Me.dt760_355.F55_VarDimVal58Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal58Column), Value, Me.dt760_355.F55_VarDimVal58Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal58(ByVal bolNegative As Boolean) As Long

      Get
        ' Returns GetFieldlong's result for F55_VarDimVal58 with the caller's bolNegative.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal58Column), Me.dt760_355.F55_VarDimVal58Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

#Region " Column: F55_VarDimCod59 "

    ''' <summary>
    ''' Code column of the 59 pair, the last region of the row class. A new column would be added as
    ''' a region in the same shape.
    ''' </summary>
    Public Property F55_VarDimCod59() As String
      Get
        Return Me.GetFieldString(Me(Me.dt760_355.F55_VarDimCod59Column), Me.dt760_355.F55_VarDimCod59Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me(Me.dt760_355.F55_VarDimCod59Column), Value, Me.dt760_355.F55_VarDimCod59Column.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Plain read/write value for the 59 pair, reading with False.
    ''' </summary>
    Public Overloads Property F55_VarDimVal59() As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal59Column), Me.dt760_355.F55_VarDimVal59Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_355.F55_VarDimVal59Column), Value, Me.dt760_355.F55_VarDimVal59Column.ColumnName)
      End Set
    End Property

    Public Overloads ReadOnly Property F55_VarDimVal59(ByVal bolNegative As Boolean) As Long

      Get
        ' Last flag overload. It passes bolNegative for F55_VarDimVal59Column to GetFieldlong just
        ' as the earlier ones do.
        Return Me.GetFieldlong(Me(Me.dt760_355.F55_VarDimVal59Column), Me.dt760_355.F55_VarDimVal59Column.ColumnName, bolNegative)
      End Get

    End Property

#End Region

  End Class

End Class
