' Exposes each column of one row of the ds760_021 dataset as a typed property: String for CapAt
' and the three C6 code slots, Long for every amount. Every getter hands the current cell,
' Me(column), and that column's name to GetFieldString or GetFieldlong. Every setter hands the new
' value, the same cell and the name to SetField. Any conversion or checking therefore happens
' inside those helpers, not in this class. Each Long column also has a read-only overload that
' takes bolNegative and only forwards it to GetFieldlong. No property reads or writes another
' column, so calls can come in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_021
    Inherits DataSetBase

    Partial Public Class _760_021Row
        Inherits DataRowBase

        ''' <summary>
        ''' CapAt is read and written as text, and like the C6 codes it has no bolNegative overload,
        ''' because that flag is only forwarded on Long reads.
        ''' </summary>
        Public Property CapAt() As String
            Get
                ' The column object is taken from dt760_021 each time, so the cell and the name
                ' given to the helper always refer to the same column.
                Return GetFieldString(Me(dt760_021.CapAtColumn), dt760_021.CapAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_021.CapAtColumn), Value, dt760_021.CapAtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The parameterless form is read/write. The overload below that takes bolNegative is
        ''' ReadOnly, so writing row.C1AltriRic(True) = x does not compile, and every write must go
        ''' through this form.
        ''' </summary>
        Public Property C1AltriRic() As Long
            Get
                ' With Option Strict Off, the compiler does not check narrowing between
                ' GetFieldlong's result and Long, or between Value and SetField's parameters. A
                ' type mismatch here would show up only at run time.
                Return GetFieldlong(Me(dt760_021.C1AltriRicColumn), dt760_021.C1AltriRicColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter order is value, then cell, then column name, which differs from the
                ' getter order of cell, then name. New columns added to this row should follow the
                ' same order.
                SetField(Me(dt760_021.C1AltriRicColumn), Value, dt760_021.C1AltriRicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as C1AltriRic() and differs only in adding bolNegative as a third
        ''' argument. What the flag changes is decided inside GetFieldlong, not here.
        ''' </summary>
        Public ReadOnly Property C1AltriRic(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1AltriRicColumn), dt760_021.C1AltriRicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as C1AltriRic: a read/write Long property with a separate read-only
        ''' bolNegative form on the same column.
        ''' </summary>
        Public Property C1DiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1DiCuiColumn), dt760_021.C1DiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C1DiCuiColumn), Value, dt760_021.C1DiCuiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing False or True still reads C1DiCuiColumn. Only the flag given to GetFieldlong
        ''' changes, and the stored value is never written by this overload.
        ''' </summary>
        Public ReadOnly Property C1DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1DiCuiColumn), dt760_021.C1DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Writes to C1Utili touch only C1UtiliColumn and change no other column of this row.
        ''' </summary>
        Public Property C1Utili() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1UtiliColumn), dt760_021.C1UtiliColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C1UtiliColumn), Value, dt760_021.C1UtiliColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C1Utili(ByVal bolNegative As Boolean) As Long
            Get
                ' Overload resolution picks this form only when an argument is written. A plain
                ' row.C1Utili binds to the read/write property above.
                Return GetFieldlong(Me(dt760_021.C1UtiliColumn), dt760_021.C1UtiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C1Plusv follows the same pair of read/write and read-only forms, with no check on sign
        ''' or range in this class.
        ''' </summary>
        Public Property C1Plusv() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1PlusvColumn), dt760_021.C1PlusvColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C1PlusvColumn), Value, dt760_021.C1PlusvColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C1Plusv(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1PlusvColumn), dt760_021.C1PlusvColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C1 to C5 are stored like every other amount. Nothing here derives them from detail
        ''' columns such as C1AltriRic or C1Utili, so a total and bridator details can disagree unless
        ''' the caller sets both.
        ''' </summary>
        Public Property C1() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1Column), dt760_021.C1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C1Column), Value, dt760_021.C1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling C1(False) or C1(True) never assigns, so it can be used on rows where only reads
        ''' are expected.
        ''' </summary>
        Public ReadOnly Property C1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C1Column), dt760_021.C1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The C2 group repeats the pattern. Any Long value, including zero and negatives, is
        ''' passed to SetField unchanged, and any range rule would have to live there.
        ''' </summary>
        Public Property C2Reti() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2RetiColumn), dt760_021.C2RetiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C2RetiColumn), Value, dt760_021.C2RetiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C2Reti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2RetiColumn), dt760_021.C2RetiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C2IperAmm is stored in its own column, independent of C2Reti and C2PatentBox.
        ''' </summary>
        Public Property C2IperAmm() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2IperAmmColumn), dt760_021.C2IperAmmColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C2IperAmmColumn), Value, dt760_021.C2IperAmmColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C2IperAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2IperAmmColumn), dt760_021.C2IperAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Setting C2PatentBox leaves C2 as it was, because this setter touches only
        ''' C2PatentBoxColumn.
        ''' </summary>
        Public Property C2PatentBox() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2PatentBoxColumn), dt760_021.C2PatentBoxColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C2PatentBoxColumn), Value, dt760_021.C2PatentBoxColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C2PatentBox(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2PatentBoxColumn), dt760_021.C2PatentBoxColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C2() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2Column), dt760_021.C2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C2Column), Value, dt760_021.C2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C2Column), dt760_021.C2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The C3 group has two detail amounts, C3Man and C3ReddImp, each with the usual read/write
        ''' and bolNegative forms.
        ''' </summary>
        Public Property C3Man() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C3ManColumn), dt760_021.C3ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C3ManColumn), Value, dt760_021.C3ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C3ManColumn), dt760_021.C3ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Like every other Long here, C3ReddImp performs no conversion of its own and relies
        ''' entirely on GetFieldlong and SetField.
        ''' </summary>
        Public Property C3ReddImp() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C3ReddImpColumn), dt760_021.C3ReddImpColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C3ReddImpColumn), Value, dt760_021.C3ReddImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3ReddImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C3ReddImpColumn), dt760_021.C3ReddImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C3() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C3Column), dt760_021.C3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C3Column), Value, dt760_021.C3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C3Column), dt760_021.C3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C4 has no detail columns in this row. It is a single stored amount with the read/write
        ''' and bolNegative forms.
        ''' </summary>
        Public Property C4() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C4Column), dt760_021.C4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C4Column), Value, dt760_021.C4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C4Column), dt760_021.C4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C5 likewise stands alone. Nothing in this class reads it, so its value is whatever was
        ''' last set or loaded.
        ''' </summary>
        Public Property C5() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C5Column), dt760_021.C5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C5Column), Value, dt760_021.C5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C5Column), dt760_021.C5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' There are three numbered code and value slots, 01 to 03, and each code goes with the
        ''' value that has the same number. Codes are text with no bolNegative overload, while
        ''' values are Long and have one. The slots are independent, so a code can be set without
        ''' bridator value, or the other way round.
        ''' </summary>
        Public Property C6VarDimCod01() As String
            Get
                ' Code slots are read through GetFieldString, so a code made only of digits still
                ' comes back as text, and no length or padding rule is applied in this class.
                Return GetFieldString(Me(dt760_021.C6VarDimCod01Column), dt760_021.C6VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_021.C6VarDimCod01Column), Value, dt760_021.C6VarDimCod01Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal01() As Long
            Get
                ' Slot 01's value is paired with C6VarDimCod01 only by its number. Nothing here
                ' checks that the code is set when this value is non-zero.
                Return GetFieldlong(Me(dt760_021.C6VarDimVal01Column), dt760_021.C6VarDimVal01Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C6VarDimVal01Column), Value, dt760_021.C6VarDimVal01Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C6VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
                ' Forwards bolNegative for slot 01 exactly as the other amount overloads do.
                Return GetFieldlong(Me(dt760_021.C6VarDimVal01Column), dt760_021.C6VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod02() As String
            Get
                Return GetFieldString(Me(dt760_021.C6VarDimCod02Column), dt760_021.C6VarDimCod02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Assigning a code to slot 02 does not clear or change any other slot.
                SetField(Me(dt760_021.C6VarDimCod02Column), Value, dt760_021.C6VarDimCod02Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal02() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C6VarDimVal02Column), dt760_021.C6VarDimVal02Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C6VarDimVal02Column), Value, dt760_021.C6VarDimVal02Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only view of slot 02's value, with the flag passed through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property C6VarDimVal02(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_021.C6VarDimVal02Column), dt760_021.C6VarDimVal02Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property C6VarDimCod03() As String
            Get
                Return GetFieldString(Me(dt760_021.C6VarDimCod03Column), dt760_021.C6VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Slot 03 is the last code slot in this row. A fourth slot would need its own code
                ' and value pair of properties following the same pattern.
                SetField(Me(dt760_021.C6VarDimCod03Column), Value, dt760_021.C6VarDimCod03Column.ColumnName)
            End Set
        End Property

        Public Property C6VarDimVal03() As Long
            Get
                Return GetFieldlong(Me(dt760_021.C6VarDimVal03Column), dt760_021.C6VarDimVal03Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_021.C6VarDimVal03Column), Value, dt760_021.C6VarDimVal03Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property C6VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                ' Final overload: same column as C6VarDimVal03(), with only the third argument
                ' added.
                Return GetFieldlong(Me(dt760_021.C6VarDimVal03Column), dt760_021.C6VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
