' Exposes the cells of one dtBIL_008 row as typed properties: numbers are read through
' GetFieldlong, text through GetFieldString, and all writes go through SetField. Most numeric
' columns appear twice. One form is read-write and always passes False as the sign flag. The other
' is a read-only overload that takes a Boolean and forwards it unchanged, so both forms read the
' same cell. Each helper call gets the raw cell, found by indexing the row with the column object,
' along with that column's name, and every column is looked up through the row's dtBIL_008 member.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_008Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only: the Boolean goes straight to GetFieldlong, which alone decides how it shapes
        ''' the returned Long. This member has no setter, so it cannot change the cell.
        ''' </summary>
        Public ReadOnly Property B10bVar(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer, which returns the stored Object (DBNull when
                ' empty). Converting that to Long is left entirely to GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10bVarColumn), Me.dtBIL_008.B10bVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' A read-write pair on one column. Reading B10c is the same call as B10c(False), because
        ''' the getter hard-codes False as the flag.
        ''' </summary>
        Public Property B10c() As Long
            Get
                ' False is fixed here, so B10c and B10c(False) always pass identical arguments to
                ' GetFieldlong for the same cell.
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10cColumn), Me.dtBIL_008.B10cColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B10cColumn), Value, Me.dtBIL_008.B10cColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic picks this overload whenever an argument is supplied, as in B10c(True). A
        ''' call with no argument resolves to the read-write property above.
        ''' </summary>
        Public ReadOnly Property B10c(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10cColumn), Me.dtBIL_008.B10cColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property targets the separate B10cVar column, not B10c, so writing one never
        ''' touches the other.
        ''' </summary>
        Public Property B10cVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10cVarColumn), Me.dtBIL_008.B10cVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B10cVarColumn), Value, Me.dtBIL_008.B10cVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only view of B10cVar. The caller's flag replaces the False used by the plain
        ''' getter.
        ''' </summary>
        Public ReadOnly Property B10cVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10cVarColumn), Me.dtBIL_008.B10cVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same read-write shape as B10c, bound to the B10d column.
        ''' </summary>
        Public Property B10d() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10dColumn), Me.dtBIL_008.B10dColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B10dColumn), Value, Me.dtBIL_008.B10dColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Any caller that needs the flag set to True must use this overload. The parameterless
        ''' B10d cannot pass it.
        ''' </summary>
        Public ReadOnly Property B10d(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10dColumn), Me.dtBIL_008.B10dColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This getter and setter both index the row with B10dVarColumn, so a value written here
        ''' reads back through either B10dVar form.
        ''' </summary>
        Public Property B10dVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10dVarColumn), Me.dtBIL_008.B10dVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B10dVarColumn), Value, Me.dtBIL_008.B10dVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Delegates to the same helper with the caller's flag. The cell is not touched, because
        ''' only GetFieldlong is called.
        ''' </summary>
        Public ReadOnly Property B10dVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B10dVarColumn), Me.dtBIL_008.B10dVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for B11. Reading always uses the False flag.
        ''' </summary>
        Public Property B11() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B11Column), Me.dtBIL_008.B11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B11Column), Value, Me.dtBIL_008.B11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic resolves B11 versus B11(flag) by argument count. Removing the parameterless
        ''' form would break plain reads and every assignment.
        ''' </summary>
        Public ReadOnly Property B11(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B11Column), Me.dtBIL_008.B11Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to B11VarColumn. Assignments go through the same SetField path as every other
        ''' numeric column here.
        ''' </summary>
        Public Property B11Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B11VarColumn), Me.dtBIL_008.B11VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B11VarColumn), Value, Me.dtBIL_008.B11VarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Forwards the flag for B11Var. This form has no Set block, so B11Var(True) = x will not
        ''' compile.
        ''' </summary>
        Public ReadOnly Property B11Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B11VarColumn), Me.dtBIL_008.B11VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The B12 pair follows the same pattern: this read-write form plus a flag overload below.
        ''' </summary>
        Public Property B12() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B12Column), Me.dtBIL_008.B12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B12Column), Value, Me.dtBIL_008.B12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is not checked here. Whatever Boolean arrives is passed through as given.
        ''' </summary>
        Public ReadOnly Property B12(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B12Column), Me.dtBIL_008.B12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Both accessors go through dtBIL_008.B12VarColumn, so renaming that column object breaks
        ''' the getter and setter alike.
        ''' </summary>
        Public Property B12Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B12VarColumn), Me.dtBIL_008.B12VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B12VarColumn), Value, Me.dtBIL_008.B12VarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant for B12Var.
        ''' </summary>
        Public ReadOnly Property B12Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B12VarColumn), Me.dtBIL_008.B12VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for B13. The getter and setter name the same column, keeping reads
        ''' consistent with writes.
        ''' </summary>
        Public Property B13() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B13Column), Me.dtBIL_008.B13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B13Column), Value, Me.dtBIL_008.B13Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' An explicit flag version of B13. With False it behaves exactly like the parameterless
        ''' getter.
        ''' </summary>
        Public ReadOnly Property B13(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B13Column), Me.dtBIL_008.B13Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same pairing for B13Var. SetField gets a Long here, just as in the other numeric
        ''' setters.
        ''' </summary>
        Public Property B13Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B13VarColumn), Me.dtBIL_008.B13VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B13VarColumn), Value, Me.dtBIL_008.B13VarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes bolNegative to GetFieldlong unchanged for the B13Var cell.
        ''' </summary>
        Public ReadOnly Property B13Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B13VarColumn), Me.dtBIL_008.B13VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for B14, using the fixed False flag on reads.
        ''' </summary>
        Public Property B14() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B14Column), Me.dtBIL_008.B14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B14Column), Value, Me.dtBIL_008.B14Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload for B14. Omitting the argument selects the property above instead.
        ''' </summary>
        Public ReadOnly Property B14(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B14Column), Me.dtBIL_008.B14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Bound to B14VarColumn. Like every numeric setter in this class, its value goes straight
        ''' to SetField, and any format check lives there rather than in this block.
        ''' </summary>
        Public Property B14Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B14VarColumn), Me.dtBIL_008.B14VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.B14VarColumn), Value, Me.dtBIL_008.B14VarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag variant for B14Var.
        ''' </summary>
        Public ReadOnly Property B14Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.B14VarColumn), Me.dtBIL_008.B14VarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Accessor for BColumn, a column distinct from the B10 to B14 ones. It uses the same
        ''' helper calls.
        ''' </summary>
        Public Property B() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.BColumn), Me.dtBIL_008.BColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.BColumn), Value, Me.dtBIL_008.BColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for B. Like every flag overload here, it is read-only.
        ''' </summary>
        Public ReadOnly Property B(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.BColumn), Me.dtBIL_008.BColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for BVar, whose column object is BVarColumn.
        ''' </summary>
        Public Property BVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.BVarColumn), Me.dtBIL_008.BVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.BVarColumn), Value, Me.dtBIL_008.BVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Passes the caller's flag through for BVar.
        ''' </summary>
        Public ReadOnly Property BVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.BVarColumn), Me.dtBIL_008.BVarColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Text columns take no sign flag and have no overload. Reads go through GetFieldString
        ''' with only the cell and the column name.
        ''' </summary>
        Public Property IntroProvOneriFin() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroProvOneriFinColumn), Me.dtBIL_008.IntroProvOneriFinColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The same SetField name receives a String here and a Long in the numeric setters,
                ' so it must accept both kinds of value.
                Me.SetField(Me(Me.dtBIL_008.IntroProvOneriFinColumn), Value, Me.dtBIL_008.IntroProvOneriFinColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second text column, handled like IntroProvOneriFin. It has a single read-write form and
        ''' no flag.
        ''' </summary>
        Public Property IntroProvPartecip() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_008.IntroProvPartecipColumn), Me.dtBIL_008.IntroProvPartecipColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes the string through SetField together with the IntroProvPartecip column
                ' name.
                Me.SetField(Me(Me.dtBIL_008.IntroProvPartecipColumn), Value, Me.dtBIL_008.IntroProvPartecipColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Back to numeric columns. AlContr follows the Long pattern, reading with the False flag.
        ''' </summary>
        Public Property AlContr() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AlContrColumn), Me.dtBIL_008.AlContrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.AlContrColumn), Value, Me.dtBIL_008.AlContrColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only flag overload for AlContr.
        ''' </summary>
        Public ReadOnly Property AlContr(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AlContrColumn), Me.dtBIL_008.AlContrColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Read-write accessor for AlColl, the last column exposed by this row.
        ''' </summary>
        Public Property AlColl() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AlCollColumn), Me.dtBIL_008.AlCollColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Controllo relativo al formato del dato
                Me.SetField(Me(Me.dtBIL_008.AlCollColumn), Value, Me.dtBIL_008.AlCollColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flag overload for AlColl. AlColl(False) returns the same value as AlColl.
        ''' </summary>
        Public ReadOnly Property AlColl(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_008.AlCollColumn), Me.dtBIL_008.AlCollColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
