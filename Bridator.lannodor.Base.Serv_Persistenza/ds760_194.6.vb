' Exposes the numeric cells of one row of the ds760_194 data set as typed Long properties, using
' the GetFieldlong and SetField helpers inherited from DataRowBase. Most fields come as a pair.
' One is a read/write property without arguments, whose getter passes False. The other is a
' read-only overload that passes the caller's bolNegative flag through unchanged. Every read takes
' the raw cell through Me.Item with a column object from dt760_194 and hands it, with that
' column's name, to GetFieldlong. Every write goes through SetField(Of Long) with the same column
' and name, and the members keep no state beyond the row's cells.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_194
    Inherits DataSetBase

    Partial Public Class _760_194Row
        Inherits DataRowBase

        ''' <summary>
        ''' ME31_EccImpNaz is declared here only in its flagged, read-only form, so every read
        ''' chooses the flag explicitly. The result is whatever GetFieldlong makes of the raw cell
        ''' and that flag.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpNaz(ByVal bolNegative As Boolean) As Long
            Get
                ' Me.Item with a DataColumn reads this row's cell for that column. The column
                ' object and the name passed after it come from the same dt760_194 column, so any
                ' copied line must change every reference to the column or the helper receives a
                ' value and a name that disagree.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpNazColumn), dt760_194.ME31_EccImpNazColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This getter makes exactly the same GetFieldlong call as ME31_EccImpEst(False), so for
        ''' the same row state the two always return the same number.
        ''' </summary>
        Public Property ME31_EccImpEst() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpEstColumn), dt760_194.ME31_EccImpEstColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Passing the current cell first gives SetField the old value beside the new one
                ' and the column name. Only Long values can be stored through this property, and
                ' both getters of this column see the change because they read the same cell.
                Me.SetField(Of Long)(Me.Item(dt760_194.ME31_EccImpEstColumn), Value, dt760_194.ME31_EccImpEstColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is forwarded unchanged to GetFieldlong. This property keeps no state of bridator
        ''' own, so two calls with different flags read the same stored value.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpEstColumn), dt760_194.ME31_EccImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The flagged form of Credito is declared before its parameterless twin. Visual Basic
        ''' picks an overload by its argument list, so declaration order never affects which one a
        ''' call reaches.
        ''' </summary>
        Public ReadOnly Property ME31_Credito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_CreditoColumn), dt760_194.ME31_CreditoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME31_Credito() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_CreditoColumn), dt760_194.ME31_CreditoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing Credito changes only its own cell. These properties do not recalculate
                ' the ME31 import fields or the Res fields from it.
                Me.SetField(Of Long)(Me.Item(dt760_194.ME31_CreditoColumn), Value, dt760_194.ME31_CreditoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Res fields follow the same pair pattern as the fields above. A write through
        ''' ME31_EccImpNazRes does not change ME31_EccImpNaz, because each reads bridator own column.
        ''' </summary>
        Public ReadOnly Property ME31_EccImpNazRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpNazResColumn), dt760_194.ME31_EccImpNazResColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME31_EccImpNazRes() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpNazResColumn), dt760_194.ME31_EccImpNazResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' After this write, ME31_EccImpNazRes(True) and ME31_EccImpNazRes(False) both read
                ' the new cell. They can differ only through the flag handed to GetFieldlong.
                Me.SetField(Of Long)(Me.Item(dt760_194.ME31_EccImpNazResColumn), Value, dt760_194.ME31_EccImpNazResColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same rule as ME31_EccImpNazRes: only the parameterless form can write, and bridator getter
        ''' equals ME31_EccImpEstRes(False).
        ''' </summary>
        Public Property ME31_EccImpEstRes() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpEstResColumn), dt760_194.ME31_EccImpEstResColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME31_EccImpEstResColumn), Value, dt760_194.ME31_EccImpEstResColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME31_EccImpEstRes(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME31_EccImpEstResColumn), dt760_194.ME31_EccImpEstResColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' ME33_EccImpNazc1 through ME33_EccImpNazc9 are nine separate columns, each with its own
        ''' pair of properties. The numeric suffix selects the column object, so setting
        ''' ME33_EccImpNazc3 to 10 leaves c2 and c4 as they were.
        ''' </summary>
        Public Property ME33_EccImpNazc1() As Long
            Get
                ' On a row whose RowState is Deleted, Me.Item raises
                ' DeletedRowInaccessibleException before GetFieldlong is reached, so this getter
                ' and the ones like it can only be used on rows that are not deleted.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc1Column), dt760_194.ME33_EccImpNazc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter and both getters of c1 must name ME33_EccImpNazc1Column in every
                ' place. A mismatch would write one cell and read another without any error.
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc1Column), Value, dt760_194.ME33_EccImpNazc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc1Column), dt760_194.ME33_EccImpNazc1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc2Column), dt760_194.ME33_EccImpNazc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc2Column), Value, dt760_194.ME33_EccImpNazc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc2Column), dt760_194.ME33_EccImpNazc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc3Column), dt760_194.ME33_EccImpNazc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc3Column), Value, dt760_194.ME33_EccImpNazc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc3(ByVal bolNegative As Boolean) As Long
            Get
                ' Reads the same cell as the parameterless ME33_EccImpNazc3. A call with True and
                ' a call with False differ only through GetFieldlong's handling of the flag.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc3Column), dt760_194.ME33_EccImpNazc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc4Column), dt760_194.ME33_EccImpNazc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc4Column), Value, dt760_194.ME33_EccImpNazc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc4(ByVal bolNegative As Boolean) As Long
            Get
                ' As with c3, the flagged read of c4 stores nothing. Repeated calls with
                ' alternating flags never alter the cell.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc4Column), dt760_194.ME33_EccImpNazc4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc5Column), dt760_194.ME33_EccImpNazc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc5Column), Value, dt760_194.ME33_EccImpNazc5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc5(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc5Column), dt760_194.ME33_EccImpNazc5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc6() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc6Column), dt760_194.ME33_EccImpNazc6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc6Column), Value, dt760_194.ME33_EccImpNazc6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc6(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc6Column), dt760_194.ME33_EccImpNazc6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc7() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc7Column), dt760_194.ME33_EccImpNazc7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc7Column), Value, dt760_194.ME33_EccImpNazc7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc7(ByVal bolNegative As Boolean) As Long
            Get
                ' Each numbered getter reads only its own cell. A change to c7 cannot shift the
                ' values returned for c6 or c8.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc7Column), dt760_194.ME33_EccImpNazc7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc8() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc8Column), dt760_194.ME33_EccImpNazc8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc8Column), Value, dt760_194.ME33_EccImpNazc8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc8Column), dt760_194.ME33_EccImpNazc8Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME33_EccImpNazc9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc9Column), dt760_194.ME33_EccImpNazc9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME33_EccImpNazc9Column), Value, dt760_194.ME33_EccImpNazc9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME33_EccImpNazc9(ByVal bolNegative As Boolean) As Long
            Get
                ' c9 ends the ME33 series. Nothing in these properties sums or cross-checks the
                ' nine values, so any total has to be computed by the caller from the individual
                ' reads.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME33_EccImpNazc9Column), dt760_194.ME33_EccImpNazc9Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' The ME34_EccImpEstc columns repeat the ME33 layout for a second numbered set. ME33 and
        ''' ME34 columns with the same number are separate cells, so writing c1 in one set never
        ''' changes c1 in the other.
        ''' </summary>
        Public Property ME34_EccImpEstc1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc1Column), dt760_194.ME34_EccImpEstc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME34_EccImpEstc1Column), Value, dt760_194.ME34_EccImpEstc1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME34_EccImpEstc1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc1Column), dt760_194.ME34_EccImpEstc1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME34_EccImpEstc2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc2Column), dt760_194.ME34_EccImpEstc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME34_EccImpEstc2Column), Value, dt760_194.ME34_EccImpEstc2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME34_EccImpEstc2(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every flagged getter, this one is read-only. Assigning to
                ' ME34_EccImpEstc2(True) is a compile error, and writes must use the parameterless
                ' form.
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc2Column), dt760_194.ME34_EccImpEstc2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME34_EccImpEstc3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc3Column), dt760_194.ME34_EccImpEstc3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME34_EccImpEstc3Column), Value, dt760_194.ME34_EccImpEstc3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME34_EccImpEstc3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc3Column), dt760_194.ME34_EccImpEstc3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property ME34_EccImpEstc4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc4Column), dt760_194.ME34_EccImpEstc4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me.Item(dt760_194.ME34_EccImpEstc4Column), Value, dt760_194.ME34_EccImpEstc4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ME34_EccImpEstc4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc4Column), dt760_194.ME34_EccImpEstc4Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Unlike c1 to c4, ME34_EccImpEstc5 is declared here only in its read/write form, so its
        ''' getter always passes False to GetFieldlong.
        ''' </summary>
        Public Property ME34_EccImpEstc5() As Long
            Get
                Return Me.GetFieldlong(Me.Item(dt760_194.ME34_EccImpEstc5Column), dt760_194.ME34_EccImpEstc5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting c5 changes only this column. The first four ME34 columns and all ME33
                ' and ME31 columns keep their values.
                Me.SetField(Of Long)(Me.Item(dt760_194.ME34_EccImpEstc5Column), Value, dt760_194.ME34_EccImpEstc5Column.ColumnName)
            End Set
        End Property

    End Class

End Class
