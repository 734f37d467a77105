' Exposes the cells of one dt760_027 row as typed properties on _760_027Row, so callers read and
' write values by property name instead of by column. Each getter takes the row's current cell
' value through the row indexer Me(column) and hands it, with the column's name, to a typed reader
' on the row, while each setter hands the new value and the column name to SetField. Each Long
' column has two read paths. One is a read-write property that always passes False as the third
' argument of GetFieldlong. The other is a read-only overload that forwards the caller's
' bolNegative instead. The Short and String columns have a single read-write property each, and no
' property keeps state of its own, so the row's cells are the only storage.
Option Strict Off
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_027Row
        Inherits DataRowBase

        ''' <summary>
        ''' Writing goes only through this parameterless form, and the read-only overload reads the
        ''' same column, so a value set here is the raw value both getters start from.
        ''' </summary>
        Public Property S251c4() As Long
            Get
                ' False is fixed here, so reading through this getter gives the same result as
                ' calling S251c4(False).
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c4Column), Me.dt760_027.S251c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name comes from the DataColumn object itself rather than a string
                ' literal, so the cell and the name passed alongside it cannot drift apart if the
                ' column is renamed.
                Me.SetField(Me(Me.dt760_027.S251c4Column), Value, Me.dt760_027.S251c4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only, so no write path depends on bolNegative. Bridator result can
        ''' differ from the plain getter only through what GetFieldlong does with the switch.
        ''' </summary>
        Public ReadOnly Property S251c4(ByVal bolNegative As Boolean) As Long
            Get
                ' A call such as row.S251c4(True) resolves to this overload by its Boolean
                ' argument, and with bolNegative set to False it returns exactly what the
                ' parameterless getter returns.
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c4Column), Me.dt760_027.S251c4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S251c5 repeats the S251c4 pair for its own column, and the same getter, setter and
        ''' overload shape holds for every Long property below.
        ''' </summary>
        Public Property S251c5() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c5Column), Me.dt760_027.S251c5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S251c5Column), Value, Me.dt760_027.S251c5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Only the flag differs from the plain getter, so the two reads of S251c5 agree on which
        ''' cell they use.
        ''' </summary>
        Public ReadOnly Property S251c5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S251c5Column), Me.dt760_027.S251c5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S252 has two columns and S253 has three, each with its own column object on dt760_027,
        ''' so the c suffix alone picks the cell and no two properties share one.
        ''' </summary>
        Public Property S252c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c1Column), Me.dt760_027.S252c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S252c1Column), Value, Me.dt760_027.S252c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S252c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c1Column), Me.dt760_027.S252c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter writes S252c2 only and leaves S252c1 untouched, so callers that need both
        ''' must set each property separately.
        ''' </summary>
        Public Property S252c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c2Column), Me.dt760_027.S252c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S252c2Column), Value, Me.dt760_027.S252c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S252c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S252c2Column), Me.dt760_027.S252c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S253c1 starts the three-column S253 group, whose members follow the same pattern as the
        ''' S252 pair.
        ''' </summary>
        Public Property S253c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c1Column), Me.dt760_027.S253c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S253c1Column), Value, Me.dt760_027.S253c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S253c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c1Column), Me.dt760_027.S253c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S253c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c2Column), Me.dt760_027.S253c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S253c2Column), Value, Me.dt760_027.S253c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S253c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c2Column), Me.dt760_027.S253c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S253c3 is the last of the S253 columns, and its overload forwards bolNegative in the
        ''' same way as the others.
        ''' </summary>
        Public Property S253c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c3Column), Me.dt760_027.S253c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S253c3Column), Value, Me.dt760_027.S253c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S253c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S253c3Column), Me.dt760_027.S253c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The four S291 members follow the same pattern and differ only in their column. They are
        ''' declared in the order PerPrec3, PerPrec2, PerPrec1, PerPres, and each reads and writes
        ''' only bridator own column, so reordering the declarations changes nothing.
        ''' </summary>
        Public Property S291PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec3Column), Me.dt760_027.S291PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S291PerPrec3Column), Value, Me.dt760_027.S291PerPrec3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload of S291PerPrec3 passes the caller's flag to GetFieldlong for the same
        ''' column the read-write property uses.
        ''' </summary>
        Public ReadOnly Property S291PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec3Column), Me.dt760_027.S291PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S291PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec2Column), Me.dt760_027.S291PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S291PerPrec2Column), Value, Me.dt760_027.S291PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec2Column), Me.dt760_027.S291PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S291PerPrec1 goes through its own column object, so writing it does not affect PerPrec2
        ''' or PerPrec3.
        ''' </summary>
        Public Property S291PerPrec1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec1Column), Me.dt760_027.S291PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S291PerPrec1Column), Value, Me.dt760_027.S291PerPrec1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPrec1Column), Me.dt760_027.S291PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S291PerPres is the fourth member of the S291 group, and its getter passes False in the
        ''' same way as the other three.
        ''' </summary>
        Public Property S291PerPres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPresColumn), Me.dt760_027.S291PerPresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S291PerPresColumn), Value, Me.dt760_027.S291PerPresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S291PerPres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S291PerPresColumn), Me.dt760_027.S291PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The S293 group repeats the S291 suffixes PerPrec3, PerPrec2, PerPrec1 and PerPres but
        ''' reads and writes four separate columns, so changing one group leaves the other
        ''' unaffected.
        ''' </summary>
        Public Property S293PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec3Column), Me.dt760_027.S293PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S293PerPrec3Column), Value, Me.dt760_027.S293PerPrec3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec3Column), Me.dt760_027.S293PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S293PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec2Column), Me.dt760_027.S293PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S293PerPrec2Column), Value, Me.dt760_027.S293PerPrec2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec2Column), Me.dt760_027.S293PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property S293PerPrec1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec1Column), Me.dt760_027.S293PerPrec1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S293PerPrec1Column), Value, Me.dt760_027.S293PerPrec1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPrec1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPrec1Column), Me.dt760_027.S293PerPrec1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S293PerPres closes the S293 group, and its overload also forwards bolNegative unchanged.
        ''' </summary>
        Public Property S293PerPres() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPresColumn), Me.dt760_027.S293PerPresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S293PerPresColumn), Value, Me.dt760_027.S293PerPresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S293PerPres(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S293PerPresColumn), Me.dt760_027.S293PerPresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S84_DaPN and S166_DaPN keep the same Long shape, a read-write property plus a read-only
        ''' overload that takes bolNegative.
        ''' </summary>
        Public Property S84_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S84_DaPNColumn), Me.dt760_027.S84_DaPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S84_DaPNColumn), Value, Me.dt760_027.S84_DaPNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S84_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S84_DaPNColumn), Me.dt760_027.S84_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S166_DaPN has its own column object, separate from the one used by S84_DaPN.
        ''' </summary>
        Public Property S166_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S166_DaPNColumn), Me.dt760_027.S166_DaPNColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(Me.dt760_027.S166_DaPNColumn), Value, Me.dt760_027.S166_DaPNColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S166_DaPN(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_027.S166_DaPNColumn), Me.dt760_027.S166_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S430Flag is a Short read through GetFieldShort, which is called with only the cell value
        ''' and the column name, and unlike every Long column above it has no bolNegative overload.
        ''' </summary>
        Public Property S430Flag() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt760_027.S430FlagColumn), Me.dt760_027.S430FlagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField is called in this class with Long, Short and String values, and each
                ' call follows the same value-then-column-name order.
                Me.SetField(Me(Me.dt760_027.S430FlagColumn), Value, Me.dt760_027.S430FlagColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' S430 is the only String column here, so it is read through GetFieldString, which
        ''' likewise takes no flag.
        ''' </summary>
        Public Property S430() As String
            Get
                Return Me.GetFieldString(Me(Me.dt760_027.S430Column), Me.dt760_027.S430Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The String is handed to SetField as given, and any conversion or checking of it
                ' happens inside SetField rather than in this setter.
                Me.SetField(Me(Me.dt760_027.S430Column), Value, Me.dt760_027.S430Column.ColumnName)
            End Set
        End Property
    End Class

End Class
