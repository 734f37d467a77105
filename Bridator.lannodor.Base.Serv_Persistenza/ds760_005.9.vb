' Typed Long accessors for one row of the ds760_005 data set, each bound to a single column of the
' row's dt760_005 table. Every field has two members: a read/write property that sends reads to
' GetFieldlong and writes to SetField, and a read-only overload that adds a bolNegative flag to
' the read call. Both members of a field resolve the same column object and pass its name
' alongside the cell value. Because Option Strict is off, callers may assign non-Long values, and
' Visual Basic converts them implicitly before the setter body runs.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_005
    Inherits DataSetBase

    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' PerdZFU_S184c6 is declared twice, and Visual Basic tells the overloads apart by
        ''' parameter list. row.PerdZFU_S184c6 with no argument reaches this read/write form, while
        ''' row.PerdZFU_S184c6(True) reaches the read-only form below.
        ''' </summary>
        Public Property PerdZFU_S184c6() As Long
            Get
                ' The DataRow indexer takes the column object and returns the cell as Object. That
                ' Object and the column's name both go to GetFieldlong, which decides how the cell
                ' becomes the Long returned here.
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c6Column), Me.dt760_005.PerdZFU_S184c6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' Arguments are evaluated left to right, so the cell's current content is read
                ' before SetField runs. SetField therefore receives the old value, the new Long
                ' and the column name together. With Option Strict Off, a caller writing 3.7 gets
                ' 4 through the implicit Double-to-Long conversion, and 2.5 gets 2 because that
                ' conversion rounds halves to even. A Double outside Long's range throws
                ' OverflowException at the conversion, and SetField is never called.
                Me.SetField(Me(Me.dt760_005.PerdZFU_S184c6Column), Value, Me.dt760_005.PerdZFU_S184c6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has no setter, so the flag can only change how the value is read. The
        ''' setter above is the only way to write this column.
        ''' </summary>
        Public ReadOnly Property PerdZFU_S184c6(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the same call as the plain getter, plus bolNegative as a third argument.
                ' Any difference between the two read paths comes only from how GetFieldlong
                ' handles that argument.
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c6Column), Me.dt760_005.PerdZFU_S184c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The c7 pair repeats the c6 pair exactly, swapping only the column reference. When adding
        ''' a field, copy a whole pair and change all four column references in it, or the overloads
        ''' will read and write different columns.
        ''' </summary>
        Public Property PerdZFU_S184c7() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c7Column), Me.dt760_005.PerdZFU_S184c7Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdZFU_S184c7Column), Value, Me.dt760_005.PerdZFU_S184c7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads PerdZFU_S184c7Column, the same column as the read/write c7 property,
        ''' so row.PerdZFU_S184c7 and row.PerdZFU_S184c7(False) address the same cell.
        ''' </summary>
        Public ReadOnly Property PerdZFU_S184c7(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c7Column), Me.dt760_005.PerdZFU_S184c7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' c8 completes the PerdZFU_S184 run of columns c6 to c8. Each property in the run is
        ''' independent, so setting one never touches the others.
        ''' </summary>
        Public Property PerdZFU_S184c8() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c8Column), Me.dt760_005.PerdZFU_S184c8Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.PerdZFU_S184c8Column), Value, Me.dt760_005.PerdZFU_S184c8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The column is fetched twice per call, once for the indexer and once for ColumnName. Both
        ''' fetches go through the same table property, so they name the same column.
        ''' </summary>
        Public ReadOnly Property PerdZFU_S184c8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdZFU_S184c8Column), Me.dt760_005.PerdZFU_S184c8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The F_, G_, H_ and C_ fields follow the same two-member pattern as the PerdZFU_ fields.
        ''' Each property touches only bridator own column, so there is no ordering between fields and no
        ''' shared state beyond the row itself.
        ''' </summary>
        Public Property F_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1Column), Me.dt760_005.F_1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The setter has no checks of its own. Any range or sign rule for F_1 must come
                ' from SetField or from the column's own constraints.
                Me.SetField(Me(Me.dt760_005.F_1Column), Value, Me.dt760_005.F_1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The F_ fields skip 2, with F_1 and then F_3 to F_5. Code looking for an F_2 accessor
        ''' will not compile against this row.
        ''' </summary>
        Public ReadOnly Property F_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1Column), Me.dt760_005.F_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3Column), Me.dt760_005.F_3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_3Column), Value, Me.dt760_005.F_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_3Column), Me.dt760_005.F_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F_4 follows the same get/set/flag shape. Its value lives only in F_4Column, so F_3 and
        ''' F_5 are unaffected by writes here.
        ''' </summary>
        Public Property F_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4Column), Me.dt760_005.F_4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_4Column), Value, Me.dt760_005.F_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_4Column), Me.dt760_005.F_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5Column), Me.dt760_005.F_5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.F_5Column), Value, Me.dt760_005.F_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_5Column), Me.dt760_005.F_5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The G_ group mirrors the F_ numbering, with 1, 3, 4 and 5 present and 2 absent.
        ''' </summary>
        Public Property G_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1Column), Me.dt760_005.G_1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_1Column), Value, Me.dt760_005.G_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_1Column), Me.dt760_005.G_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3Column), Me.dt760_005.G_3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_3Column), Value, Me.dt760_005.G_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_3Column), Me.dt760_005.G_3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like every getter here, G_4 returns Long. A caller storing the result in an Integer
        ''' under Option Strict Off gets a narrowing conversion, which throws OverflowException for
        ''' values above 2147483647.
        ''' </summary>
        Public Property G_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4Column), Me.dt760_005.G_4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_4Column), Value, Me.dt760_005.G_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_4Column), Me.dt760_005.G_4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property G_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5Column), Me.dt760_005.G_5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.G_5Column), Value, Me.dt760_005.G_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property G_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.G_5Column), Me.dt760_005.G_5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The H_ group has 1, 2, 3, 5 and 6, so H_4 is absent while H_2 and H_6 exist. Its
        ''' numbering differs from the F_ and G_ groups.
        ''' </summary>
        Public Property H_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1Column), Me.dt760_005.H_1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_1Column), Value, Me.dt760_005.H_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1Column), Me.dt760_005.H_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property H_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_2Column), Me.dt760_005.H_2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_2Column), Value, Me.dt760_005.H_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_2Column), Me.dt760_005.H_2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property H_3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_3Column), Me.dt760_005.H_3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_3Column), Value, Me.dt760_005.H_3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_3Column), Me.dt760_005.H_3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_5 reads and writes only H_5Column. Its flag overload just below passes bolNegative
        ''' through unchanged, as every other overload does.
        ''' </summary>
        Public Property H_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_5Column), Me.dt760_005.H_5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_5Column), Value, Me.dt760_005.H_5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_5Column), Me.dt760_005.H_5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' H_6 is the last H_ field. Its accessors are identical in form to H_1 through H_5.
        ''' </summary>
        Public Property H_6() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_6Column), Me.dt760_005.H_6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.H_6Column), Value, Me.dt760_005.H_6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property H_6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.H_6Column), Me.dt760_005.H_6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C_ group has 1, 2, 4 and 5, so C_3 is absent.
        ''' </summary>
        Public Property C_1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_1Column), Me.dt760_005.C_1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.C_1Column), Value, Me.dt760_005.C_1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_1Column), Me.dt760_005.C_1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property C_2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_2Column), Me.dt760_005.C_2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.C_2Column), Value, Me.dt760_005.C_2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_2Column), Me.dt760_005.C_2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The C_4 setter passes the C_4Column cell and name. Copying this block for a new field
        ''' without updating both references would silently write to the wrong column.
        ''' </summary>
        Public Property C_4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_4Column), Me.dt760_005.C_4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.C_4Column), Value, Me.dt760_005.C_4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C_4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_4Column), Me.dt760_005.C_4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' C_5 is the last field of this row class. Its overload pair ends the nested _760_005Row,
        ''' which is closed below together with the enclosing ds760_005.
        ''' </summary>
        Public Property C_5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_5Column), Me.dt760_005.C_5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_005.C_5Column), Value, Me.dt760_005.C_5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every read-only overload here, passing False or True selects only the third
        ''' argument of GetFieldlong. Nothing in this class stores the flag or uses it anywhere
        ''' else.
        ''' </summary>
        Public ReadOnly Property C_5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.C_5Column), Me.dt760_005.C_5Column.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
