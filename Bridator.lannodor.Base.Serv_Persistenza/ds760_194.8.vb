' Gives typed Long and Integer access to the columns of a ds760_194 row, each accessor reading or
' writing the cell that the matching dt760_194 column object selects. Reads go through
' GetFieldlong or GetFieldInt and writes through SetField, and each call also passes that column's
' ColumnName. Most Long columns come as a pair: a read/write property that always hands False to
' GetFieldlong, and a read-only overload that forwards the caller's bolNegative unchanged. Integer
' columns have one read/write property with no flag.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_194
  Inherits DataSetBase

  Partial Public Class _760_194Row
    Inherits DataRowBase

    ''' <summary>
    ''' Forwards the caller's bolNegative to GetFieldlong unchanged; being ReadOnly, this form
    ''' offers no way to write the column.
    ''' </summary>
    Public ReadOnly Property ME36_ImpEstResc7(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc7Column), Me.dt760_194.ME36_ImpEstResc7Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The parameterless form fixes bolNegative to False, so reading ME36_ImpEstResc8 and
    ''' ME36_ImpEstResc8(False) take the same path through GetFieldlong.
    ''' </summary>
    Public Property ME36_ImpEstResc8 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc8Column), Me.dt760_194.ME36_ImpEstResc8Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        ' The setter has no flag: Value goes to SetField as given, along with the same column name
        ' the getters use.
        Me.SetField(Me(Me.dt760_194.ME36_ImpEstResc8Column), Value, Me.dt760_194.ME36_ImpEstResc8Column.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Overloads the property above by parameter, and VB picks this form whenever an argument is
    ''' supplied: row.ME36_ImpEstResc8(True) forwards True, which the parameterless getter never
    ''' does.
    ''' </summary>
    Public ReadOnly Property ME36_ImpEstResc8(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc8Column), Me.dt760_194.ME36_ImpEstResc8Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ME36_ImpEstResc9 As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc9Column), Me.dt760_194.ME36_ImpEstResc9Column.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_194.ME36_ImpEstResc9Column), Value, Me.dt760_194.ME36_ImpEstResc9Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ME36_ImpEstResc9(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME36_ImpEstResc9Column), Me.dt760_194.ME36_ImpEstResc9Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ME37_TotNaz As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_TotNazColumn), Me.dt760_194.ME37_TotNazColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_194.ME37_TotNazColumn), Value, Me.dt760_194.ME37_TotNazColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ME37_TotNaz(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_TotNazColumn), Me.dt760_194.ME37_TotNazColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ME37_TotEst As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_TotEstColumn), Me.dt760_194.ME37_TotEstColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_194.ME37_TotEstColumn), Value, Me.dt760_194.ME37_TotEstColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ME37_TotEst(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_TotEstColumn), Me.dt760_194.ME37_TotEstColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ME37_Cred As Long
      Get
        ' The cell lookup Me(column) and the name argument both come from the same column object,
        ' so the value and the name that reach GetFieldlong always describe one column.
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_CredColumn), Me.dt760_194.ME37_CredColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_194.ME37_CredColumn), Value, Me.dt760_194.ME37_CredColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ME37_Cred(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_CredColumn), Me.dt760_194.ME37_CredColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property ME37_ValRif As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_ValRifColumn), Me.dt760_194.ME37_ValRifColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Long)
        Me.SetField(Me(Me.dt760_194.ME37_ValRifColumn), Value, Me.dt760_194.ME37_ValRifColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property ME37_ValRif(ByVal bolNegative As Boolean) As Long
      Get
        Return Me.GetFieldlong(Me(Me.dt760_194.ME37_ValRifColumn), Me.dt760_194.ME37_ValRifColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Integer columns are read through GetFieldInt, which takes only the cell and the column name,
    ''' so Sys_Identity, Sys_ProcessId and Sys_UserNumber have no bolNegative overload.
    ''' </summary>
    Public Property Sys_Identity As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt760_194.Sys_IdentityColumn), Me.dt760_194.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        ' Integer writes use the same SetField as the Long columns, with the Integer Value passed
        ' as given.
        Me.SetField(Me(Me.dt760_194.Sys_IdentityColumn), Value, Me.dt760_194.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_ProcessId As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt760_194.Sys_ProcessIdColumn), Me.dt760_194.Sys_ProcessIdColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt760_194.Sys_ProcessIdColumn), Value, Me.dt760_194.Sys_ProcessIdColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_UserNumber As Integer
      Get
        Return Me.GetFieldInt(Me(Me.dt760_194.Sys_UserNumberColumn), Me.dt760_194.Sys_UserNumberColumn.ColumnName)
      End Get
      Set(ByVal Value As Integer)
        Me.SetField(Me(Me.dt760_194.Sys_UserNumberColumn), Value, Me.dt760_194.Sys_UserNumberColumn.ColumnName)
      End Set
    End Property
  End Class

End Class
