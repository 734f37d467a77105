' Exposes one row of the 760_023 table as typed properties, each reading or writing a single
' column through helpers inherited from DataRowBase. Every accessor takes its column object from
' dt760_023, indexes the row with it, and hands the cell content plus the column's name to
' GetFieldlong, GetFieldShort, GetFieldDec or SetField, so conversion and storage rules live in
' those helpers. Every Long and Decimal column except Q37c1 comes as a pair: a read-write property
' whose getter passes False as the flag, and a read-only overload that forwards the caller's
' bolNegative. The two Short counters take no flag. No accessor keeps state of its own; all values
' live in the row's cells.
Partial Public Class ds760_023
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _760_023Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Q37c1 has only this flag-taking read form, with no setter, so every read must state
        ''' bolNegative explicitly, for example row.Q37c1(False).
        ''' </summary>
        Public ReadOnly Property Q37c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The helper receives both the cell content found by the column object and that
                ' column's name, and the caller's flag is forwarded unchanged.
                Return GetFieldlong(Me(dt760_023.Q37c1Column), dt760_023.Q37c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter fixes the flag at False, so reading Q37c2 gives the same result as
        ''' Q37c2(False). Callers that need True must use the overload further down.
        ''' </summary>
        Public Property Q37c2 As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q37c2Column), dt760_023.Q37c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField is given the cell's current content, the new Value and the column name.
                ' Any validation or conversion of the write happens inside SetField, not in this
                ' setter.
                SetField(Me(dt760_023.Q37c2Column), Value, dt760_023.Q37c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB tells this overload apart from the read-write property by bridator argument list, which is
        ''' why both can share a name. Only the parameterless form has a setter.
        ''' </summary>
        Public ReadOnly Property Q37c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q37c2Column), dt760_023.Q37c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A Short holds only -32768 to 32767. Assigning a wider number, for example an Integer
        ''' 40000, fails in VB's narrowing conversion before SetField is reached.
        ''' </summary>
        Public Property NumMod_Q38 As Short
            Get
                ' GetFieldShort takes no flag, so this counter has a single read form and no
                ' overload.
                Return GetFieldShort(Me(dt760_023.NumMod_Q38Column), dt760_023.NumMod_Q38Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_023.NumMod_Q38Column), Value, dt760_023.NumMod_Q38Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The name Q38Tot covers both forms: row.Q38Tot and row.Q38Tot(True) both read, but only
        ''' the parameterless form can be assigned to.
        ''' </summary>
        Public Property Q38Tot As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q38TotColumn), dt760_023.Q38TotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q38TotColumn), Value, dt760_023.Q38TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload passes the caller's flag to the same GetFieldlong call the getter above
        ''' makes with False, so only the flag differs between the two reads.
        ''' </summary>
        Public ReadOnly Property Q38Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q38TotColumn), dt760_023.Q38TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This counter follows the same Short rules as NumMod_Q38: it has one read form without a
        ''' flag, and its range stops at 32767.
        ''' </summary>
        Public Property NumMod_AltE As Short
            Get
                Return GetFieldShort(Me(dt760_023.NumMod_AltEColumn), dt760_023.NumMod_AltEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dt760_023.NumMod_AltEColumn), Value, dt760_023.NumMod_AltEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Long columns store whole numbers. Under VB's conversion rules a fractional source value
        ''' is rounded to the nearest even number on the way in, so 2.5 is stored as 2 and 3.5 as 4.
        ''' </summary>
        Public Property Q42c1 As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q42c1Column), dt760_023.Q42c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q42c1Column), Value, dt760_023.Q42c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flag-forwarding twin of Q42c1, and it reads the same cell as the read-write
        ''' property.
        ''' </summary>
        Public ReadOnly Property Q42c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q42c1Column), dt760_023.Q42c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every paired Long in this class, the getter passes False as the flag and the setter
        ''' writes through SetField without any flag.
        ''' </summary>
        Public Property Q42c2 As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q42c2Column), dt760_023.Q42c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q42c2Column), Value, dt760_023.Q42c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload forwards bolNegative for Q42c2, so both forms read one cell and differ
        ''' only in the flag given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property Q42c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q42c2Column), dt760_023.Q42c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q48EccPrecMan and Q48EccPrec are separate columns with separate accessors, and writing
        ''' one does nothing to the other in this class.
        ''' </summary>
        Public Property Q48EccPrecMan As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48EccPrecManColumn), dt760_023.Q48EccPrecManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q48EccPrecManColumn), Value, dt760_023.Q48EccPrecManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48EccPrecMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48EccPrecManColumn), dt760_023.Q48EccPrecManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair follows the same GetFieldlong/SetField pattern as the other Long columns.
        ''' </summary>
        Public Property Q48RV66 As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48RV66Column), dt760_023.Q48RV66Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q48RV66Column), Value, dt760_023.Q48RV66Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48RV66(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48RV66Column), dt760_023.Q48RV66Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q48EccPrec reads and writes its own column. It is not derived here from Q48EccPrecMan or
        ''' any other property.
        ''' </summary>
        Public Property Q48EccPrec As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48EccPrecColumn), dt760_023.Q48EccPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q48EccPrecColumn), Value, dt760_023.Q48EccPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48EccPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48EccPrecColumn), dt760_023.Q48EccPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The value is stored as a Long, so whole numbers only, under the same conversion rules as
        ''' the other Long columns.
        ''' </summary>
        Public Property Q48EccF24 As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48EccF24Column), dt760_023.Q48EccF24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q48EccF24Column), Value, dt760_023.Q48EccF24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48EccF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48EccF24Column), dt760_023.Q48EccF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the first Decimal column. GetFieldDec takes the same three arguments as
        ''' GetFieldlong, and the getter again fixes the flag at False.
        ''' </summary>
        Public Property Q48IAccdovuto As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IAccdovutoColumn), dt760_023.Q48IAccdovutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' A Decimal keeps fractional digits, so 1234.56 is passed to SetField as is. The
                ' Long columns above would round the same input to 1235.
                SetField(Me(dt760_023.Q48IAccdovutoColumn), Value, dt760_023.Q48IAccdovutoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Decimal flag overload forwards bolNegative just as the Long overloads do.
        ''' </summary>
        Public ReadOnly Property Q48IAccdovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IAccdovutoColumn), dt760_023.Q48IAccdovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q48IAccver and Q48IAccdovuto are separate cells, and no accessor here compares them or
        ''' computes one from the other.
        ''' </summary>
        Public Property Q48IAccver As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IAccverColumn), dt760_023.Q48IAccverColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q48IAccverColumn), Value, dt760_023.Q48IAccverColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48IAccver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IAccverColumn), dt760_023.Q48IAccverColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This follows the same Decimal pattern as Q48IAccdovuto, on its own column.
        ''' </summary>
        Public Property Q48IIAccdovuto As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IIAccdovutoColumn), dt760_023.Q48IIAccdovutoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q48IIAccdovutoColumn), Value, dt760_023.Q48IIAccdovutoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48IIAccdovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IIAccdovutoColumn), dt760_023.Q48IIAccdovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Because this is Decimal, the read form returns fractions unchanged, and the flag form
        ''' differs only in the flag it forwards.
        ''' </summary>
        Public Property Q48IIAccver As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IIAccverColumn), dt760_023.Q48IIAccverColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_023.Q48IIAccverColumn), Value, dt760_023.Q48IIAccverColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48IIAccver(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_023.Q48IIAccverColumn), dt760_023.Q48IIAccverColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q48Acc is a Long. Unlike the Q48IAcc and Q48IIAcc columns next to it, it holds no
        ''' fractional part.
        ''' </summary>
        Public Property Q48Acc As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48AccColumn), dt760_023.Q48AccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q48AccColumn), Value, dt760_023.Q48AccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48AccColumn), dt760_023.Q48AccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This pair follows the standard Long pattern: the setter writes through SetField, and
        ''' both reads go through GetFieldlong.
        ''' </summary>
        Public Property Q48ImpCre As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48ImpCreColumn), dt760_023.Q48ImpCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q48ImpCreColumn), Value, dt760_023.Q48ImpCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q48ImpCre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q48ImpCreColumn), dt760_023.Q48ImpCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q49 group returns to Long columns, using the same get and set helpers as the Q48
        ''' ones.
        ''' </summary>
        Public Property Q49Redd As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q49ReddColumn), dt760_023.Q49ReddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q49ReddColumn), Value, dt760_023.Q49ReddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49Redd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q49ReddColumn), dt760_023.Q49ReddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The stored value is a whole number, so the rounding rules described for the Long columns
        ''' apply on assignment.
        ''' </summary>
        Public Property Q49Imposta As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q49ImpostaColumn), dt760_023.Q49ImpostaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q49ImpostaColumn), Value, dt760_023.Q49ImpostaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Q49Imposta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q49ImpostaColumn), dt760_023.Q49ImpostaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q49EccPrecMan is separate from Q48EccPrecMan. Each property indexes its own column from
        ''' dt760_023.
        ''' </summary>
        Public Property Q49EccPrecMan As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q49EccPrecManColumn), dt760_023.Q49EccPrecManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_023.Q49EccPrecManColumn), Value, dt760_023.Q49EccPrecManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last flag overload, and like the others it reads the same cell as its
        ''' read-write twin.
        ''' </summary>
        Public ReadOnly Property Q49EccPrecMan(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_023.Q49EccPrecManColumn), dt760_023.Q49EccPrecManColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
