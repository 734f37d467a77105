' Gives the _IVA_017Row row type of dsTraIva_Dichiarazione typed accessors, each bound to one
' column object exposed by dtIVA_017. Every getter hands the current cell value and that column's
' name to a base-row helper: GetFieldlong, GetFieldShort or GetFieldString, chosen by the property
' type. Every setter passes the cell value, the new value and the column name to SetField. Any
' conversion or empty-cell handling therefore happens in those helpers, not here. The six Long
' columns each also have a read-only overload that forwards a bolNegative flag to GetFieldlong.
' The Short and String columns have only the plain read/write form.
Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write accessor for the F29c2 column. The getter and setter shape here repeats for
        ''' every property below, changing only the column object and the helper that matches the
        ''' property type.
        ''' </summary>
        Public Property F29c2() As Long
            Get
                ' The cell is indexed by the DataColumn object rather than by a name string. The
                ' name goes to the helper only as a separate argument, so both must come from the
                ' same column object to stay consistent.
                Return GetFieldlong(Me(dtIVA_017.F29c2Column), dtIVA_017.F29c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' The property never assigns Me(column) itself. Every write goes through SetField
                ' with the old cell value, the new Long and the column name, so whatever the base
                ' class does on write applies the same way to each column.
                SetField(Me(dtIVA_017.F29c2Column), Value, dtIVA_017.F29c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB lets the name F29c2 carry two overloads because their parameter lists differ. A
        ''' caller writes row.F29c2 for the plain value, or row.F29c2(True) or row.F29c2(False) for
        ''' the flagged read. This overload has no setter, so assignments must use the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property F29c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same column and name as the plain getter above. The only difference is
                ' the extra bolNegative argument passed through to GetFieldlong.
                Return GetFieldlong(Me(dtIVA_017.F29c2Column), dtIVA_017.F29c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F29c3 repeats the F29c2 pattern: a read/write Long property plus a read-only bolNegative
        ''' overload.
        ''' </summary>
        Public Property F29c3() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F29c3Column), dtIVA_017.F29c3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_017.F29c3Column), Value, dtIVA_017.F29c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F29c3Column), dtIVA_017.F29c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F29c4Man and F29c4 are separate columns with separate storage, and setting one here
        ''' never changes the other.
        ''' </summary>
        Public Property F29c4Man() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F29c4ManColumn), dtIVA_017.F29c4ManColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_017.F29c4ManColumn), Value, dtIVA_017.F29c4ManColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flagged variant of F29c4Man. It forwards bolNegative exactly as the F29c2
        ''' overload does.
        ''' </summary>
        Public ReadOnly Property F29c4Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F29c4ManColumn), dtIVA_017.F29c4ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain Long accessor for F29c4, distinct from the F29c4Man column above.
        ''' </summary>
        Public Property F29c4() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F29c4Column), dtIVA_017.F29c4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_017.F29c4Column), Value, dtIVA_017.F29c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F29c4Column), dtIVA_017.F29c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Spelled CalcSez3_4, unlike the CalSezN properties that follow. It maps to its own
        ''' CalcSez3_4Column and is read as a Short through GetFieldShort, with no bolNegative
        ''' overload.
        ''' </summary>
        Public Property CalcSez3_4() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalcSez3_4Column), dtIVA_017.CalcSez3_4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalcSez3_4Column), Value, dtIVA_017.CalcSez3_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BarSez1, BarSez2 and BarSez3 are String columns read through GetFieldString. Only from
        ''' index 4 onward does each BarSezN come directly after a CalSezN Short property.
        ''' </summary>
        Public Property BarSez1() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez1Column), dtIVA_017.BarSez1Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez1Column), Value, dtIVA_017.BarSez1Column.ColumnName)
            End Set
        End Property

        Public Property BarSez2() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez2Column), dtIVA_017.BarSez2Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez2Column), Value, dtIVA_017.BarSez2Column.ColumnName)
            End Set
        End Property

        Public Property BarSez3() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez3Column), dtIVA_017.BarSez3Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez3Column), Value, dtIVA_017.BarSez3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalSez4 starts the paired pattern that runs through index 10: a Short column read with
        ''' GetFieldShort, followed by a String BarSez column with the same number.
        ''' </summary>
        Public Property CalSez4() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez4Column), dtIVA_017.CalSez4Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez4Column), Value, dtIVA_017.CalSez4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String accessor paired with CalSez4. Both are written independently, so this code keeps
        ''' nothing in sync between them.
        ''' </summary>
        Public Property BarSez4() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez4Column), dtIVA_017.BarSez4Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez4Column), Value, dtIVA_017.BarSez4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalSez5 follows the same Short pattern, and each later CalSezN up to 10 differs only in
        ''' its column.
        ''' </summary>
        Public Property CalSez5() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez5Column), dtIVA_017.CalSez5Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez5Column), Value, dtIVA_017.CalSez5Column.ColumnName)
            End Set
        End Property

        Public Property BarSez5() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez5Column), dtIVA_017.BarSez5Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez5Column), Value, dtIVA_017.BarSez5Column.ColumnName)
            End Set
        End Property

        Public Property CalSez6() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez6Column), dtIVA_017.CalSez6Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez6Column), Value, dtIVA_017.CalSez6Column.ColumnName)
            End Set
        End Property

        Public Property BarSez6() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez6Column), dtIVA_017.BarSez6Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez6Column), Value, dtIVA_017.BarSez6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalSez7 keeps the same rule: a plain read/write Short with no flagged overload, unlike
        ''' the Long columns.
        ''' </summary>
        Public Property CalSez7() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez7Column), dtIVA_017.CalSez7Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez7Column), Value, dtIVA_017.CalSez7Column.ColumnName)
            End Set
        End Property

        Public Property BarSez7() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez7Column), dtIVA_017.BarSez7Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez7Column), Value, dtIVA_017.BarSez7Column.ColumnName)
            End Set
        End Property

        Public Property CalSez8() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez8Column), dtIVA_017.CalSez8Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez8Column), Value, dtIVA_017.CalSez8Column.ColumnName)
            End Set
        End Property

        Public Property BarSez8() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez8Column), dtIVA_017.BarSez8Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez8Column), Value, dtIVA_017.BarSez8Column.ColumnName)
            End Set
        End Property

        Public Property CalSez9() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez9Column), dtIVA_017.CalSez9Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez9Column), Value, dtIVA_017.CalSez9Column.ColumnName)
            End Set
        End Property

        Public Property BarSez9() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez9Column), dtIVA_017.BarSez9Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez9Column), Value, dtIVA_017.BarSez9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CalSez10 is the last Short column in this row type.
        ''' </summary>
        Public Property CalSez10() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.CalSez10Column), dtIVA_017.CalSez10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Me(dtIVA_017.CalSez10Column), Value, dtIVA_017.CalSez10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' BarSez10 is the last String column. With BarSez1 to BarSez9 it makes ten String
        ''' accessors, each reading through GetFieldString.
        ''' </summary>
        Public Property BarSez10() As String
            Get
                Return GetFieldString(Me(dtIVA_017.BarSez10Column), dtIVA_017.BarSez10Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_017.BarSez10Column), Value, dtIVA_017.BarSez10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F31c1 returns to the Long pattern used by the F29 properties, including a read-only
        ''' bolNegative overload.
        ''' </summary>
        Public Property F31c1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F31c1Column), dtIVA_017.F31c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_017.F31c1Column), Value, dtIVA_017.F31c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flagged read of F31c1. As with the other overloads, the effect of bolNegative is decided
        ''' inside GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F31c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F31c1Column), dtIVA_017.F31c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F31c2 is the sixth and last Long column, with the same read/write form as F31c1.
        ''' </summary>
        Public Property F31c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F31c2Column), dtIVA_017.F31c2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dtIVA_017.F31c2Column), Value, dtIVA_017.F31c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F31c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Same column and name as the parameterless F31c2 getter, with bolNegative added
                ' as the third argument to GetFieldlong.
                Return GetFieldlong(Me(dtIVA_017.F31c2Column), dtIVA_017.F31c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
