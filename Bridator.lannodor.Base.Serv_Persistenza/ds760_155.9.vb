' Adds typed accessors to the row class _760_155Row of dataset ds760_155, one group per column of
' the table reached through dt760_155. Each getter reads the raw cell with Me.Item and passes it,
' with the column name, to a typed reader inherited from DataRowBase (GetFieldDec, GetFieldString
' or GetFieldShort). Each setter passes the current cell, the new value and the column name to
' SetField. Decimal columns also get a read-only overload that forwards a bolNegative flag to
' GetFieldDec. SimulaRide is the only setter with its own rule, accepting only 0, 1 or 2.
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_155
  Inherits DataSetBase

  Partial Public Class _760_155Row
    Inherits DataRowBase

#Region " Properties "

    ''' <summary>
    ''' Both the column object and its ColumnName come from dt760_155. Converting the stored Object
    ''' to Decimal happens inside GetFieldDec, not in this property, so changing how a column is
    ''' typed means changing DataRowBase or dt760_155, not this accessor.
    ''' </summary>
    Public Property MS_IIAccDovRid() As Decimal
      Get
        ' Me.Item returns the cell content as Object. GetFieldDec gets that value and not the
        ' column, so the column name has to travel as a separate argument.
        Return Me.GetFieldDec(Me.Item(dt760_155.MS_IIAccDovRidColumn), dt760_155.MS_IIAccDovRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        ' SetField gets the value already in the cell, the new value and the column name. This
        ' setter assigns nothing directly, so any change tracking or conversion happens inside
        ' SetField.
        Me.SetField(Me.Item(dt760_155.MS_IIAccDovRidColumn), Value, dt760_155.MS_IIAccDovRidColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Read-only overload of the same column, told apart only by its Boolean parameter. It returns
    ''' whatever GetFieldDec yields with bolNegative as a third argument. It has no setter, so
    ''' writes still go through the parameterless property.
    ''' </summary>
    Public ReadOnly Property MS_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.MS_IIAccDovRidColumn), dt760_155.MS_IIAccDovRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Same pair of overloads as MS_IIAccDovRid, bound to MS_IAccDaVersRidColumn. If a column's
    ''' type changes, both overloads must be kept in step.
    ''' </summary>
    Public Property MS_IAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.MS_IAccDaVersRidColumn), dt760_155.MS_IAccDaVersRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.MS_IAccDaVersRidColumn), Value, dt760_155.MS_IAccDaVersRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property MS_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.MS_IAccDaVersRidColumn), dt760_155.MS_IAccDaVersRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Last of the three MS_ Decimal columns. Each has a read/write property plus a bolNegative
    ''' read-only overload.
    ''' </summary>
    Public Property MS_IIAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.MS_IIAccDaVersRidColumn), dt760_155.MS_IIAccDaVersRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.MS_IIAccDaVersRidColumn), Value, dt760_155.MS_IIAccDaVersRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property MS_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.MS_IIAccDaVersRidColumn), dt760_155.MS_IIAccDaVersRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' String column, read through GetFieldString. In this class the same SetField name takes
    ''' Decimal, String and Int16 values.
    ''' </summary>
    Public Property W2_IAccDaVers_Vers() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.W2_IAccDaVers_VersColumn), dt760_155.W2_IAccDaVers_VersColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.W2_IAccDaVers_VersColumn), Value, dt760_155.W2_IAccDaVers_VersColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' W2_Ridetermina_I and W2_Ridetermina are separate columns with separate column objects. If
    ''' the pattern is copied and the wrong column object is pasted, the property would read one
    ''' column and write the other.
    ''' </summary>
    Public Property W2_Ridetermina_I() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.W2_Ridetermina_IColumn), dt760_155.W2_Ridetermina_IColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.W2_Ridetermina_IColumn), Value, dt760_155.W2_Ridetermina_IColumn.ColumnName)
      End Set
    End Property

    Public Property W2_Ridetermina() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.W2_RideterminaColumn), dt760_155.W2_RideterminaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.W2_RideterminaColumn), Value, dt760_155.W2_RideterminaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Decimal columns in the W2_ group each come with a bolNegative overload; the String columns
    ''' above do not.
    ''' </summary>
    Public Property W2_AccRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_AccRidColumn), dt760_155.W2_AccRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W2_AccRidColumn), Value, dt760_155.W2_AccRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W2_AccRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_AccRidColumn), dt760_155.W2_AccRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W2_IAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IAccDovRidColumn), dt760_155.W2_IAccDovRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W2_IAccDovRidColumn), Value, dt760_155.W2_IAccDovRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W2_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IAccDovRidColumn), dt760_155.W2_IAccDovRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W2_IIAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IIAccDovRidColumn), dt760_155.W2_IIAccDovRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W2_IIAccDovRidColumn), Value, dt760_155.W2_IIAccDovRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W2_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IIAccDovRidColumn), dt760_155.W2_IIAccDovRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W2_IAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IAccDaVersRidColumn), dt760_155.W2_IAccDaVersRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W2_IAccDaVersRidColumn), Value, dt760_155.W2_IAccDaVersRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W2_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IAccDaVersRidColumn), dt760_155.W2_IAccDaVersRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W2_IIAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IIAccDaVersRidColumn), dt760_155.W2_IIAccDaVersRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W2_IIAccDaVersRidColumn), Value, dt760_155.W2_IIAccDaVersRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W2_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W2_IIAccDaVersRidColumn), dt760_155.W2_IIAccDaVersRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Start of the W_ group. Its eight properties match the eight W2_ properties one for one by
    ''' suffix, but each reads and writes its own W_ column object and never the W2_ one.
    ''' </summary>
    Public Property W_IAccDaVers_Vers() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.W_IAccDaVers_VersColumn), dt760_155.W_IAccDaVers_VersColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.W_IAccDaVers_VersColumn), Value, dt760_155.W_IAccDaVers_VersColumn.ColumnName)
      End Set
    End Property

    Public Property W_Ridetermina_I() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.W_Ridetermina_IColumn), dt760_155.W_Ridetermina_IColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.W_Ridetermina_IColumn), Value, dt760_155.W_Ridetermina_IColumn.ColumnName)
      End Set
    End Property

    Public Property W_Ridetermina() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.W_RideterminaColumn), dt760_155.W_RideterminaColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.W_RideterminaColumn), Value, dt760_155.W_RideterminaColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' Same Decimal pattern as W2_AccRid, bound to W_AccRidColumn.
    ''' </summary>
    Public Property W_AccRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_AccRidColumn), dt760_155.W_AccRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W_AccRidColumn), Value, dt760_155.W_AccRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W_AccRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_AccRidColumn), dt760_155.W_AccRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W_IAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IAccDovRidColumn), dt760_155.W_IAccDovRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W_IAccDovRidColumn), Value, dt760_155.W_IAccDovRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W_IAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IAccDovRidColumn), dt760_155.W_IAccDovRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W_IIAccDovRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IIAccDovRidColumn), dt760_155.W_IIAccDovRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W_IIAccDovRidColumn), Value, dt760_155.W_IIAccDovRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W_IIAccDovRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IIAccDovRidColumn), dt760_155.W_IIAccDovRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W_IAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IAccDaVersRidColumn), dt760_155.W_IAccDaVersRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W_IAccDaVersRidColumn), Value, dt760_155.W_IAccDaVersRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W_IAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IAccDaVersRidColumn), dt760_155.W_IAccDaVersRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    Public Property W_IIAccDaVersRid() As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IIAccDaVersRidColumn), dt760_155.W_IIAccDaVersRidColumn.ColumnName)
      End Get
      Set(ByVal Value As Decimal)
        Me.SetField(Me.Item(dt760_155.W_IIAccDaVersRidColumn), Value, dt760_155.W_IIAccDaVersRidColumn.ColumnName)
      End Set
    End Property

    Public ReadOnly Property W_IIAccDaVersRid(ByVal bolNegative As Boolean) As Decimal
      Get
        Return Me.GetFieldDec(Me.Item(dt760_155.W_IIAccDaVersRidColumn), dt760_155.W_IIAccDaVersRidColumn.ColumnName, bolNegative)
      End Get
    End Property

    ''' <summary>
    ''' Int16 column read through GetFieldShort. It is the only property here whose setter filters
    ''' the value before storing it.
    ''' </summary>
    Public Property SimulaRide() As Int16
      Get
        Return Me.GetFieldShort(Me.Item(dt760_155.SimulaRideColumn), dt760_155.SimulaRideColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        ' Value.ToString is searched as a substring of the literal "0|1|2", so only 0, 1 and 2
        ' match. For example, 1 gives "1", which is found. 12 gives "12", which is absent because
        ' the literal has no two digits side by side. -1 gives "-1", which is absent too. An Int16
        ' never prints a pipe sign, so the separators cannot produce a match. On rejection, the
        ' Else branch shows a modal MsgBox naming the value, which blocks until the user closes
        ' it.
        If "0|1|2".Contains(Value.ToString) Then
          ' A rejected value is not stored and no exception is raised. The column keeps bridator
          ' previous content, and the caller can detect the rejection only by reading the property
          ' back.
          Me.SetField(Me.Item(dt760_155.SimulaRideColumn), Value, dt760_155.SimulaRideColumn.ColumnName)
        Else : MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SimulaRide della tabella 760_155", Value.ToString))
        End If
      End Set
    End Property

    ''' <summary>
    ''' String column with no overload and no check on its value. The setter hands any string to
    ''' SetField unchanged.
    ''' </summary>
    Public Property Sys_NumArc() As String
      Get
        Return Me.GetFieldString(Me.Item(dt760_155.Sys_NumArcColumn), dt760_155.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        Me.SetField(Me.Item(dt760_155.Sys_NumArcColumn), Value, dt760_155.Sys_NumArcColumn.ColumnName)
      End Set
    End Property


#End Region

  End Class

End Class
