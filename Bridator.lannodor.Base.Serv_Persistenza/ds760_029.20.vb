Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_029
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_029Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This read-only form passes the caller's flag to GetFieldlong unchanged. The plain
        ''' property getters in this class always pass False instead. Each pair shares one name and
        ''' differs only by the Boolean parameter, so both declarations must keep the Overloads
        ''' modifier. Visual Basic rejects a set of overloads where one has the modifier and another
        ''' does not.
        ''' </summary>
        Public Overloads ReadOnly Property Q64PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading an empty cell through the row indexer returns DBNull.Value rather than
                ' throwing, so null handling is left to GetFieldlong. On a deleted row the indexer
                ' itself throws before the helper runs.
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrec4Column), dt760_029.Q64PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the read/write form for one Long column. Bridator getter is the Boolean overload with
        ''' the flag fixed at False, so the two forms return the same value for the same cell only
        ''' while this stays False.
        ''' </summary>
        Public Overloads Property Q64PerPrec3() As Long
            Get
                ' The literal False is the only thing that separates this getter from the Boolean
                ' overload further down. GetFieldlong receives the cell as an Object, together
                ' with the column's name, and it alone turns that value into the Long returned
                ' here.
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrec3Column), dt760_029.Q64PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The first argument is the cell's current value read through the indexer, not the
                ' DataColumn. The column is named only by the third argument, so when a property
                ' is copied for a new column both expressions must be changed to the same column.
                Me.SetField(Me(dt760_029.Q64PerPrec3Column), Value, dt760_029.Q64PerPrec3Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' No setter takes the flag, so every write to this column goes through the parameterless
        ''' property above. This overload can only read.
        ''' </summary>
        Public Overloads ReadOnly Property Q64PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                ' This reads the same cell through the same DataColumn object as Q64PerPrec3().
                ' Called with False, it makes exactly the call that the parameterless getter
                ' makes.
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrec3Column), dt760_029.Q64PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The pattern above repeats for each remaining column: a read/write property with no
        ''' arguments, then a read-only overload that forwards the caller's flag. When adding a
        ''' column, copy a whole pair so that both members refer to one column field.
        ''' </summary>
        Public Overloads Property Q64PerPrec2() As Long
            Get
                ' ColumnName is read from the DataColumn at call time. So the name handed to
                ' GetFieldlong always belongs to the column whose cell is read in the first
                ' argument, even if that column is renamed.
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrec2Column), dt760_029.Q64PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Visual Basic evaluates the arguments left to right, so the cell is read before
                ' SetField runs. On a deleted row that read throws, and SetField is never reached.
                Me.SetField(Me(dt760_029.Q64PerPrec2Column), Value, dt760_029.Q64PerPrec2Column.ColumnName)

            End Set
        End Property

        ''' <summary>
        ''' For a stored cell, Q64PerPrec2(True) calls GetFieldlong(cell, name, True), while
        ''' Q64PerPrec2() calls GetFieldlong(cell, name, False). Any difference between the two
        ''' results comes only from how GetFieldlong treats that third argument.
        ''' </summary>
        Public Overloads ReadOnly Property Q64PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrec2Column), dt760_029.Q64PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Long type appears both on the property and in the Set parameter. If one of them is
        ''' changed without the other, the getter and setter of the same property no longer exchange
        ''' values of one type.
        ''' </summary>
        Public Overloads Property Q64PerPrec() As Long
            Get
                ' Option Strict Off lets the Object returned by the row indexer go to GetFieldlong
                ' without an explicit cast. Any narrowing conversion this call needs therefore
                ' happens at run time, not at compile time.
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrecColumn), dt760_029.Q64PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The new value reaches SetField unchanged. The Boolean flag that the read
                ' overloads accept has no counterpart on this write path.
                Me.SetField(Me(dt760_029.Q64PerPrecColumn), Value, dt760_029.Q64PerPrecColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q64PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q64PerPrecColumn), dt760_029.Q64PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q64Periodo keeps the same pair shape. Both members must use the Overloads modifier, or
        ''' the declaration with the parameter and the one without it are rejected together.
        ''' </summary>
        Public Overloads Property Q64Periodo() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q64PeriodoColumn), dt760_029.Q64PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Same read-then-write order as the other setters: the cell's current value, then
                ' the new one, then the column name.
                Me.SetField(Me(dt760_029.Q64PeriodoColumn), Value, dt760_029.Q64PeriodoColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q64Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q64PeriodoColumn), dt760_029.Q64PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q64IntPassDed ends the group of Q64 columns. Each of its members names the same
        ''' DataColumn field three times per call, once in the indexer and once for ColumnName, and
        ''' the setter repeats this.
        ''' </summary>
        Public Overloads Property Q64IntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q64IntPassDedColumn), dt760_029.Q64IntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q64IntPassDedColumn), Value, dt760_029.Q64IntPassDedColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q64IntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing the caller's flag straight through means that no default is applied
                ' here. Callers that omit it resolve to the parameterless overload, not to this
                ' one.
                Return Me.GetFieldlong(Me(dt760_029.Q64IntPassDedColumn), dt760_029.Q64IntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q65 columns start here. They follow the Q64 layout with the Periodo column placed
        ''' first, which only affects the order of the declarations, not how any value is read or
        ''' written.
        ''' </summary>
        Public Overloads Property Q65Periodo() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PeriodoColumn), dt760_029.Q65PeriodoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q65PeriodoColumn), Value, dt760_029.Q65PeriodoColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q65Periodo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PeriodoColumn), dt760_029.Q65PeriodoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec4 has both forms: the read/write property here and the Boolean read-only
        ''' overload below.
        ''' </summary>
        Public Overloads Property Q65PerPrec4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrec4Column), dt760_029.Q65PerPrec4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q65PerPrec4Column), Value, dt760_029.Q65PerPrec4Column.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q65PerPrec4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrec4Column), dt760_029.Q65PerPrec4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec3, like every other getter in the class, hands the raw cell and the name to
        ''' GetFieldlong. Nothing is cached on the row, so each read reflects the cell's current
        ''' value.
        ''' </summary>
        Public Overloads Property Q65PerPrec3() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrec3Column), dt760_029.Q65PerPrec3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q65PerPrec3Column), Value, dt760_029.Q65PerPrec3Column.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q65PerPrec3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrec3Column), dt760_029.Q65PerPrec3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec2: the column object comes from dt760_029 on every access, so the property
        ''' always targets whatever DataColumn that member holds at the time of the call.
        ''' </summary>
        Public Overloads Property Q65PerPrec2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrec2Column), dt760_029.Q65PerPrec2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q65PerPrec2Column), Value, dt760_029.Q65PerPrec2Column.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q65PerPrec2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrec2Column), dt760_029.Q65PerPrec2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q65PerPrec completes the Q65 set. The suffixes run 4, 3 and 2 and then none, each with
        ''' its own DataColumn.
        ''' </summary>
        Public Overloads Property Q65PerPrec() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrecColumn), dt760_029.Q65PerPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q65PerPrecColumn), Value, dt760_029.Q65PerPrecColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q65PerPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q65PerPrecColumn), dt760_029.Q65PerPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Q66 columns start here with Q66IntPass. The getter and setter use the same column
        ''' field, which keeps reads and writes on one cell.
        ''' </summary>
        Public Overloads Property Q66IntPass() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66IntPassColumn), dt760_029.Q66IntPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q66IntPassColumn), Value, dt760_029.Q66IntPassColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q66IntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66IntPassColumn), dt760_029.Q66IntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q66IntAtt is a separate column from Q66IntPass. Because every expression names its
        ''' column explicitly, copying one of these blocks for a new column needs every occurrence
        ''' of the field changed.
        ''' </summary>
        Public Overloads Property Q66IntAtt() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66IntAttColumn), dt760_029.Q66IntAttColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q66IntAttColumn), Value, dt760_029.Q66IntAttColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q66IntAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66IntAttColumn), dt760_029.Q66IntAttColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' For Q66AROLResiduo, the name passed to SetField and to GetFieldlong comes from
        ''' ColumnName rather than from the property name. The two strings need not match.
        ''' </summary>
        Public Overloads Property Q66AROLResiduo() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AROLResiduoColumn), dt760_029.Q66AROLResiduoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q66AROLResiduoColumn), Value, dt760_029.Q66AROLResiduoColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q66AROLResiduo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AROLResiduoColumn), dt760_029.Q66AROLResiduoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q66AIntPass and Q66AIntPassDed are distinct columns, and each has its own pair of
        ''' members below.
        ''' </summary>
        Public Overloads Property Q66AIntPass() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AIntPassColumn), dt760_029.Q66AIntPassColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q66AIntPassColumn), Value, dt760_029.Q66AIntPassColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q66AIntPass(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AIntPassColumn), dt760_029.Q66AIntPassColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Overloads Property Q66AIntPassDed() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AIntPassDedColumn), dt760_029.Q66AIntPassDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q66AIntPassDedColumn), Value, dt760_029.Q66AIntPassDedColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q66AIntPassDed(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AIntPassDedColumn), dt760_029.Q66AIntPassDedColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q66AEccedenza is the last Q66 column. Its overload, like the others, reads only.
        ''' </summary>
        Public Overloads Property Q66AEccedenza() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AEccedenzaColumn), dt760_029.Q66AEccedenzaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q66AEccedenzaColumn), Value, dt760_029.Q66AEccedenzaColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q66AEccedenza(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q66AEccedenzaColumn), dt760_029.Q66AEccedenzaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two Q80 columns end the row class and use the same getter and setter shape as the
        ''' Q64 to Q66 groups.
        ''' </summary>
        Public Overloads Property Q80MaggCor() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q80MaggCorColumn), dt760_029.Q80MaggCorColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q80MaggCorColumn), Value, dt760_029.Q80MaggCorColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q80MaggCor(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q80MaggCorColumn), dt760_029.Q80MaggCorColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Q80Imp reads and writes through the same helper pair as every other column here, so any
        ''' change to the GetFieldlong or SetField signatures must be applied to all of these calls
        ''' at once.
        ''' </summary>
        Public Overloads Property Q80Imp() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.Q80ImpColumn), dt760_029.Q80ImpColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_029.Q80ImpColumn), Value, dt760_029.Q80ImpColumn.ColumnName)

            End Set
        End Property

        Public Overloads ReadOnly Property Q80Imp(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last read overload in the row class. As in every other overload
                ' here, the flag is the only argument that varies from one caller to another.
                Return Me.GetFieldlong(Me(dt760_029.Q80ImpColumn), dt760_029.Q80ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
