Imports System.ComponentModel
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_005Row
        Inherits DataRowBase


        ''' <summary>
        ''' Text columns use GetFieldString, which takes no sign flag, so only the amounts offer the
        ''' reversed reading.
        ''' </summary>
        Public Property CommentoCIIRetro() As String
            Get
                ' The column name is read from the column object rather than typed as a literal,
                ' so it cannot drift from the table definition when the schema changes.
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCIIRetroColumn), Me.dtBIL_005.CommentoCIIRetroColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Texts are stored through the same SetField call as the amounts, with the column
                ' name passed alongside the value.
                Me.SetField(Me(Me.dtBIL_005.CommentoCIIRetroColumn), Value, Me.dtBIL_005.CommentoCIIRetroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CommentoCII and CommentoCIIRetro are backed by two distinct column objects, so writing
        ''' one leaves the other cell unchanged.
        ''' </summary>
        Public Property CommentoCII() As String
            Get
                ' Both arguments come from the same CommentoCIIColumn, so the value fetched from
                ' the row and the name passed with it always refer to one column.
                Return Me.GetFieldString(Me(Me.dtBIL_005.CommentoCIIColumn), Me.dtBIL_005.CommentoCIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The setter writes to the same column object the getter reads, so assigning
                ' CommentoCII and then reading it addresses a single cell.
                Me.SetField(Me(Me.dtBIL_005.CommentoCIIColumn), Value, Me.dtBIL_005.CommentoCIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IntroCIII is a text column handled like the two comment properties above. It has a
        ''' single read-write form and no flag overload.
        ''' </summary>
        Public Property IntroCIII() As String
            Get
                ' GetFieldString turns the raw cell into a String, so callers never handle the
                ' stored object directly.
                Return Me.GetFieldString(Me(Me.dtBIL_005.IntroCIIIColumn), Me.dtBIL_005.IntroCIIIColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me(Me.dtBIL_005.IntroCIIIColumn), Value, Me.dtBIL_005.IntroCIIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This parameterless getter always passes False to GetFieldlong. Callers writing row.CIII1
        ''' therefore get the default reading, and every amount below follows the same rule.
        ''' </summary>
        Public Property CIII1() As Long
            Get
                ' The literal False is the only difference from the CIII1(bolNegative) overload.
                ' For example, row.CIII1(False) makes exactly the same GetFieldlong call as
                ' row.CIII1.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII1Column), Me.dtBIL_005.CIII1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The assigned Long goes to SetField with no flag argument. Whichever flag a later
                ' read uses, the setter itself applies none.
                Me.SetField(Me(Me.dtBIL_005.CIII1Column), Value, Me.dtBIL_005.CIII1Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload forwards the caller's flag to GetFieldlong unchanged. It is ReadOnly, so a
        ''' line such as row.CIII1(True) = 5 does not compile. Values are saved only through the
        ''' parameterless setter, so the flag affects reading and never what is stored.
        ''' </summary>
        Public ReadOnly Property CIII1(ByVal bolNegative As Boolean) As Long
            Get
                ' For example, row.CIII1(True) and row.CIII1(False) read the same cell and differ
                ' only in the third argument that reaches GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII1Column), Me.dtBIL_005.CIII1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This variation column is read and written through bridator own column object, in the same
        ''' pattern as CIII1. Any change to how one member of the pair is read should be repeated
        ''' for the other, so the two stay comparable.
        ''' </summary>
        Public Property CIII1Var() As Long
            Get
                ' CIII1VarColumn is a different cell from CIII1Column. Reading CIII1Var never
                ' touches CIII1, so nothing here derives one from the other.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII1VarColumn), Me.dtBIL_005.CIII1VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning CIII1Var writes only CIII1VarColumn, and CIII1 keeps whatever value it
                ' already held.
                Me.SetField(Me(Me.dtBIL_005.CIII1VarColumn), Value, Me.dtBIL_005.CIII1VarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload has the same shape as CIII1(bolNegative). Because it is ReadOnly, the Var
        ''' column can be written only through the parameterless property above.
        ''' </summary>
        Public ReadOnly Property CIII1Var(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative set to False, this produces the same call as the parameterless
                ' CIII1Var getter.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII1VarColumn), Me.dtBIL_005.CIII1VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII2 repeats the CIII1 pattern on its own column: a read-write property with a fixed
        ''' False flag, plus a read-only overload that takes the flag.
        ''' </summary>
        Public Property CIII2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII2Column), Me.dtBIL_005.CIII2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only CIII2Column changes here. The Var column and the other amounts in the row
                ' are left untouched.
                Me.SetField(Me(Me.dtBIL_005.CIII2Column), Value, Me.dtBIL_005.CIII2Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Visual Basic chooses between CIII2 and CIII2(bolNegative) by the number of arguments. So
        ''' row.CIII2 and row.CIII2(x) resolve to different members that share one name.
        ''' </summary>
        Public ReadOnly Property CIII2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII2Column), Me.dtBIL_005.CIII2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII2Var relates to CIII2 as CIII1Var does to CIII1. The two cells are stored and read
        ''' independently of each other.
        ''' </summary>
        Public Property CIII2Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII2VarColumn), Me.dtBIL_005.CIII2VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII2VarColumn), Value, Me.dtBIL_005.CIII2VarColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CIII2Var(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is forwarded unchanged, so any meaning it has is decided entirely
                ' inside GetFieldlong.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII2VarColumn), Me.dtBIL_005.CIII2VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII3 uses the same accessor shape as the amounts above. Only the column object differs.
        ''' </summary>
        Public Property CIII3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3Column), Me.dtBIL_005.CIII3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII3Column), Value, Me.dtBIL_005.CIII3Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flag overload reads CIII3Column and never CIII3bisColumn, even though the two names
        ''' share a prefix.
        ''' </summary>
        Public ReadOnly Property CIII3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3Column), Me.dtBIL_005.CIII3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII3Var is a separate cell from CIII3; setting one does not update the other.
        ''' </summary>
        Public Property CIII3Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3VarColumn), Me.dtBIL_005.CIII3VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII3VarColumn), Value, Me.dtBIL_005.CIII3VarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload is read-only, like every flag overload in the class, so the flag cannot be
        ''' part of a write.
        ''' </summary>
        Public ReadOnly Property CIII3Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3VarColumn), Me.dtBIL_005.CIII3VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII3bis is a column of bridator own, fetched directly rather than derived from CIII3, and it
        ''' has bridator own Var pair.
        ''' </summary>
        Public Property CIII3bis() As Long
            Get
                ' The column comes from CIII3bisColumn, not CIII3Column. A line copied from CIII3
                ' without renaming the column would quietly read the wrong cell.
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3bisColumn), Me.dtBIL_005.CIII3bisColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII3bisColumn), Value, Me.dtBIL_005.CIII3bisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Same argument-count overloading as CIII3. The bis column has its own parameterless and
        ''' flagged getters.
        ''' </summary>
        Public ReadOnly Property CIII3bis(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3bisColumn), Me.dtBIL_005.CIII3bisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII3bisVarColumn appears in all three accessors: both getters and the setter. Changing
        ''' it in only one place would make reads and writes address different cells.
        ''' </summary>
        Public Property CIII3bisVar() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3bisVarColumn), Me.dtBIL_005.CIII3bisVarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII3bisVarColumn), Value, Me.dtBIL_005.CIII3bisVarColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CIII3bisVar(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII3bisVarColumn), Me.dtBIL_005.CIII3bisVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII4 follows the same fixed-False getter and plain setter as CIII1 through CIII3bis.
        ''' </summary>
        Public Property CIII4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII4Column), Me.dtBIL_005.CIII4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII4Column), Value, Me.dtBIL_005.CIII4Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' As with the other flagged getters, a statement such as row.CIII4(True) = 1 is rejected
        ''' at compile time, because the property is ReadOnly.
        ''' </summary>
        Public ReadOnly Property CIII4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII4Column), Me.dtBIL_005.CIII4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The CIII4Var column has its own read-write property. It is kept separate from CIII4 in
        ''' the same way as the earlier Var pairs.
        ''' </summary>
        Public Property CIII4Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII4VarColumn), Me.dtBIL_005.CIII4VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII4VarColumn), Value, Me.dtBIL_005.CIII4VarColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CIII4Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII4VarColumn), Me.dtBIL_005.CIII4VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII5 reads and writes its own column through the same GetFieldlong and SetField calls
        ''' as the other amounts.
        ''' </summary>
        Public Property CIII5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII5Column), Me.dtBIL_005.CIII5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII5Column), Value, Me.dtBIL_005.CIII5Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' For example, row.CIII5(True) and row.CIII5 read one cell and pass True and False
        ''' respectively to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property CIII5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII5Column), Me.dtBIL_005.CIII5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII5Var pairs with CIII5. Neither property computes its value from the other.
        ''' </summary>
        Public Property CIII5Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII5VarColumn), Me.dtBIL_005.CIII5VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII5VarColumn), Value, Me.dtBIL_005.CIII5VarColumn.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CIII5Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII5VarColumn), Me.dtBIL_005.CIII5VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII6 repeats the amount pattern on CIII6Column, with False as the default flag.
        ''' </summary>
        Public Property CIII6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII6Column), Me.dtBIL_005.CIII6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII6Column), Value, Me.dtBIL_005.CIII6Column.ColumnName)
            End Set
        End Property


        Public ReadOnly Property CIII6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII6Column), Me.dtBIL_005.CIII6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII6Var is stored in its own column and is written only through this parameterless
        ''' setter.
        ''' </summary>
        Public Property CIII6Var() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII6VarColumn), Me.dtBIL_005.CIII6VarColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dtBIL_005.CIII6VarColumn), Value, Me.dtBIL_005.CIII6VarColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The flag reaches GetFieldlong unchanged, exactly as in the CIII6 overload above.
        ''' </summary>
        Public ReadOnly Property CIII6Var(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII6VarColumn), Me.dtBIL_005.CIII6VarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CIII7 has the same read-write form with a fixed False flag as the earlier amounts.
        ''' </summary>
        Public Property CIII7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII7Column), Me.dtBIL_005.CIII7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As in every amount setter here, the Long is stored with no flag, so what later
                ' reads return depends only on the flag they pass.
                Me.SetField(Me(Me.dtBIL_005.CIII7Column), Value, Me.dtBIL_005.CIII7Column.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' This overload forwards the caller's flag to GetFieldlong for CIII7Column and, like the
        ''' others, offers no setter.
        ''' </summary>
        Public ReadOnly Property CIII7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtBIL_005.CIII7Column), Me.dtBIL_005.CIII7Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
