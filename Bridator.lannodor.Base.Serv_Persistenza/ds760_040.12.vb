' Typed accessors on each row of the ds760_040 data set read and write a run of paired code and
' amount columns (Cod10AltVarDim to Cod19AltVarDim with matching Imp amounts), a lone
' Imp9AltVarDim reading, a Cod99AltVarDim code and a VarDivSucc amount. Each one uses a column
' object exposed by dt760_040. Every getter reads the cell through the row's default indexer with
' that column object and passes it, with the column's name, to a base-class helper: GetFieldString
' for codes and GetFieldlong for amounts. Every setter passes the new value and the column name to
' SetField. Amounts come in two forms: a read/write property that always passes False as the flag,
' and a read-only overload that takes the flag from the caller. The accessors keep no state of
' their own, so they can be called in any order.
Partial Public Class ds760_040
  Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

  Partial Public Class _760_040Row
    Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

    ''' <summary>
    ''' This overload only reads. The caller's flag goes straight to GetFieldlong as its third
    ''' argument, so what True changes about the returned Long is decided inside that helper.
    ''' </summary>
    Public ReadOnly Property Imp9AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        ' The cell is read by its DataColumn rather than by name or ordinal, so it follows the
        ' column even if the table's column order changes. The name is passed as a separate
        ' argument to the helper.
        Return GetFieldlong(Me(dt760_040.Imp9AltVarDimColumn), dt760_040.Imp9AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Codes are plain strings with no flag overload. What a caller gets for an empty or DBNull
    ''' cell depends on GetFieldString.
    ''' </summary>
    Public Property Cod10AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod10AltVarDimColumn), dt760_040.Cod10AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Writes go through SetField instead of assigning Me(column) directly, so whatever
        ' handling the base class applies to a value is applied to every code written here.
        SetField(Me(dt760_040.Cod10AltVarDimColumn), value, dt760_040.Cod10AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' In the parameterless form the flag is fixed at False. For the same row state, Imp10AltVarDim
    ''' therefore returns exactly what Imp10AltVarDim(False) returns, and a caller who needs the
    ''' other reading must use the indexed overload below.
    ''' </summary>
    Public Property Imp10AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp10AltVarDimColumn), dt760_040.Imp10AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        ' Only this parameterless form can write. The flagged overload reads the same column, so a
        ' value stored here is what both forms read back, each through GetFieldlong.
        SetField(Me(dt760_040.Imp10AltVarDimColumn), value, dt760_040.Imp10AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Passing False reproduces the parameterless getter above. Passing True asks GetFieldlong for
    ''' its alternate reading of the same stored Long.
    ''' </summary>
    Public ReadOnly Property Imp10AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp10AltVarDimColumn), dt760_040.Imp10AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Numbers 10 to 19 each repeat one block: a CodN string property, a read/write ImpN amount and
    ''' a flagged ImpN overload. Adding a number needs the matching CodNAltVarDimColumn and
    ''' ImpNAltVarDimColumn on dt760_040, or these references will not compile.
    ''' </summary>
    Public Property Cod11AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod11AltVarDimColumn), dt760_040.Cod11AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod11AltVarDimColumn), value, dt760_040.Cod11AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Within each property, the getter and the setter must name the same column. If they differ, a
    ''' write lands in one cell while the read comes from another.
    ''' </summary>
    Public Property Imp11AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp11AltVarDimColumn), dt760_040.Imp11AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp11AltVarDimColumn), value, dt760_040.Imp11AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Imp11AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp11AltVarDimColumn), dt760_040.Imp11AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The code-to-amount pairing is by number only. Nothing here checks that Cod12AltVarDim and
    ''' Imp12AltVarDim are set together, so a row can hold either one without the other.
    ''' </summary>
    Public Property Cod12AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod12AltVarDimColumn), dt760_040.Cod12AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod12AltVarDimColumn), value, dt760_040.Cod12AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp12AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp12AltVarDimColumn), dt760_040.Imp12AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp12AltVarDimColumn), value, dt760_040.Imp12AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Imp12AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp12AltVarDimColumn), dt760_040.Imp12AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Setting a code does not touch the amount of the same number, and setting the amount does not
    ''' touch the code. Callers that treat them as a pair must write both.
    ''' </summary>
    Public Property Cod13AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod13AltVarDimColumn), dt760_040.Cod13AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod13AltVarDimColumn), value, dt760_040.Cod13AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp13AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp13AltVarDimColumn), dt760_040.Imp13AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp13AltVarDimColumn), value, dt760_040.Imp13AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Imp13AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp13AltVarDimColumn), dt760_040.Imp13AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The code getter passes no flag, unlike the amount getters, because GetFieldString takes only
    ''' the cell and the column name.
    ''' </summary>
    Public Property Cod14AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod14AltVarDimColumn), dt760_040.Cod14AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod14AltVarDimColumn), value, dt760_040.Cod14AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp14AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp14AltVarDimColumn), dt760_040.Imp14AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp14AltVarDimColumn), value, dt760_040.Imp14AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Imp14AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp14AltVarDimColumn), dt760_040.Imp14AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Cod15AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod15AltVarDimColumn), dt760_040.Cod15AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod15AltVarDimColumn), value, dt760_040.Cod15AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp15AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp15AltVarDimColumn), dt760_040.Imp15AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp15AltVarDimColumn), value, dt760_040.Imp15AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Imp15AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp15AltVarDimColumn), dt760_040.Imp15AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Each accessor indexes the row afresh on every call, so a value set through one property is
    ''' visible at once to any other accessor reading the same column.
    ''' </summary>
    Public Property Cod16AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod16AltVarDimColumn), dt760_040.Cod16AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod16AltVarDimColumn), value, dt760_040.Cod16AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp16AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp16AltVarDimColumn), dt760_040.Imp16AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp16AltVarDimColumn), value, dt760_040.Imp16AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Imp16AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp16AltVarDimColumn), dt760_040.Imp16AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Cod17AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod17AltVarDimColumn), dt760_040.Cod17AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod17AltVarDimColumn), value, dt760_040.Cod17AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp17AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp17AltVarDimColumn), dt760_040.Imp17AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp17AltVarDimColumn), value, dt760_040.Imp17AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The indexed overload is declared ReadOnly, so Imp17AltVarDim(True) = x does not compile.
    ''' Stores go through the parameterless Imp17AltVarDim.
    ''' </summary>
    Public ReadOnly Property Imp17AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp17AltVarDimColumn), dt760_040.Imp17AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Cod18AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod18AltVarDimColumn), dt760_040.Cod18AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod18AltVarDimColumn), value, dt760_040.Cod18AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp18AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp18AltVarDimColumn), dt760_040.Imp18AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp18AltVarDimColumn), value, dt760_040.Imp18AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' The flag is a parameter rather than a field, so separate callers can read the same cell with
    ''' different flags without affecting one another.
    ''' </summary>
    Public ReadOnly Property Imp18AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp18AltVarDimColumn), dt760_040.Imp18AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Cod19AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod19AltVarDimColumn), dt760_040.Cod19AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod19AltVarDimColumn), value, dt760_040.Cod19AltVarDimColumn.ColumnName)
      End Set
    End Property
    Public Property Imp19AltVarDim() As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp19AltVarDimColumn), dt760_040.Imp19AltVarDimColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.Imp19AltVarDimColumn), value, dt760_040.Imp19AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' This is the last numbered pair. After it the numbering jumps to 99, which has only a code
    ''' accessor.
    ''' </summary>
    Public ReadOnly Property Imp19AltVarDim(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.Imp19AltVarDimColumn), dt760_040.Imp19AltVarDimColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Cod99AltVarDim stands alone. Unlike the 10 to 19 run, no Imp99AltVarDim amount accessor
    ''' follows it, so it behaves like any other code column: string in, string out through the same
    ''' helpers.
    ''' </summary>
    Public Property Cod99AltVarDim() As String
      Get
        Return GetFieldString(Me(dt760_040.Cod99AltVarDimColumn), dt760_040.Cod99AltVarDimColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dt760_040.Cod99AltVarDimColumn), value, dt760_040.Cod99AltVarDimColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' VarDivSucc uses the same amount pattern as the numbered Imp columns: read/write with the
    ''' flag fixed at False, plus a flagged read-only overload over VarDivSuccColumn.
    ''' </summary>
    Public Property VarDivSucc() As Long
      Get
        Return GetFieldlong(Me(dt760_040.VarDivSuccColumn), dt760_040.VarDivSuccColumn.ColumnName, False)
      End Get
      Set(ByVal value As Long)
        SetField(Me(dt760_040.VarDivSuccColumn), value, dt760_040.VarDivSuccColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' For the same row state, VarDivSucc(False) equals the parameterless VarDivSucc.
    ''' VarDivSucc(True) returns whatever GetFieldlong produces for that flag from the same stored
    ''' Long.
    ''' </summary>
    Public ReadOnly Property VarDivSucc(ByVal bolNegative As Boolean) As Long
      Get
        Return GetFieldlong(Me(dt760_040.VarDivSuccColumn), dt760_040.VarDivSuccColumn.ColumnName, bolNegative)
      End Get
    End Property

  End Class

End Class
