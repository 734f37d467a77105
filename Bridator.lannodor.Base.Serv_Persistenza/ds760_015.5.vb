' Exposes the columns of the 760_015 table as typed Long properties on its row class, so callers
' read and write cells by property name instead of by column object. Every getter hands
' GetFieldlong three things: the cell content fetched through the row's default indexer, the
' column's name, and a Boolean flag. Every setter hands SetField the cell content, the new value
' and the column name. Each column except E15 has two forms sharing one name: a read-write form
' that always passes False as the flag, and a read-only form that passes the caller's flag
' through. The column objects all come from dt760_015.
Partial Public Class ds760_015
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region "Strongly Typed DataTable"

    Partial Public Class _760_015Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region "E8Magg"
        ''' <summary>
        ''' The two E8Magg declarations are overloads told apart by argument count. E8Magg reaches
        ''' this one and E8Magg(True) reaches the read-only one below. Only this one can be
        ''' assigned.
        ''' </summary>
        Public Property E8Magg() As Long
            Get
                ' The column object is named twice, once to fetch the cell and once for its
                ' ColumnName. Both must name the same column, or the value and the name given to
                ' GetFieldlong disagree. Because False is fixed here, reading E8Magg gives the
                ' same result as E8Magg(False).
                Return GetFieldlong(Me(dt760_015.E8MaggColumn), dt760_015.E8MaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Argument order differs from the getter. SetField takes cell, value, name, while
                ' GetFieldlong takes cell, name, flag. Keep each order when adding a column, since
                ' the value and the flag are easy to swap by copy.
                SetField(Me(dt760_015.E8MaggColumn), Value, dt760_015.E8MaggColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This form has no Set, so E8Magg(flag) = value does not compile, and writes must go
        ''' through the plain property above.
        ''' </summary>
        Public ReadOnly Property E8Magg(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag reaches GetFieldlong unchanged. This accessor adds no logic of
                ' its own, so any effect of the flag comes entirely from GetFieldlong.
                Return GetFieldlong(Me(dt760_015.E8MaggColumn), dt760_015.E8MaggColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E8Magg_29"
        Public Property E8Magg_29() As Long
            Get
                ' This region has the same shape as E8Magg but is bound to E8Magg_29Column, which
                ' appears six times here: two in the getter, two in the setter, two in the
                ' overload. Missing one when copying a region makes a property read one column
                ' while reporting another's name.
                Return GetFieldlong(Me(dt760_015.E8Magg_29Column), dt760_015.E8Magg_29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing E8Magg_29 touches only its own cell. E8Magg keeps its value even though
                ' the names are alike.
                SetField(Me(dt760_015.E8Magg_29Column), Value, dt760_015.E8Magg_29Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E8Magg_29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E8Magg_29Column), dt760_015.E8Magg_29Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E8c1"
        Public Property E8c1() As Long
            Get
                ' E8c1 follows the same pattern. Reading the plain form and the overload with
                ' False go through an identical call.
                Return GetFieldlong(Me(dt760_015.E8c1Column), dt760_015.E8c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes any Long, zero and negative values included, with no check or
                ' rounding in this property.
                SetField(Me(dt760_015.E8c1Column), Value, dt760_015.E8c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E8c1Column), dt760_015.E8c1Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E8"
        ''' <summary>
        ''' None of these properties works out E8 from E8Magg, E8Magg_29 or E8c1. Each accessor
        ''' passes only bridator own column, so assigning a sub-line leaves E8 as it was until E8 is set
        ''' directly.
        ''' </summary>
        Public Property E8() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E8Column), dt760_015.E8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E8Column), Value, dt760_015.E8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The E8 overload exists alongside the plain form, unlike E15 at the end of this row, so
        ''' E8(True) compiles here.
        ''' </summary>
        Public ReadOnly Property E8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E8Column), dt760_015.E8Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E9"
        Public Property E9() As Long
            Get
                ' Long is a 64-bit signed integer, so the property type admits values up to about
                ' 9.2 × 10^18 in either direction. Whether the cell keeps that range depends on
                ' how E9Column is defined.
                Return GetFieldlong(Me(dt760_015.E9Column), dt760_015.E9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E9Column), Value, dt760_015.E9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E9(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E9Column), dt760_015.E9Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E10AltreSpe"
        Public Property E10AltreSpe() As Long
            Get
                ' E10AltreSpe is its own cell; the getter reads only E10AltreSpeColumn and never
                ' looks at E10 or the other E10 columns.
                Return GetFieldlong(Me(dt760_015.E10AltreSpeColumn), dt760_015.E10AltreSpeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E10AltreSpeColumn), Value, dt760_015.E10AltreSpeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E10AltreSpe(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E10AltreSpeColumn), dt760_015.E10AltreSpeColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E10SpeManDed"
        Public Property E10SpeManDed() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E10SpeManDedColumn), dt760_015.E10SpeManDedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting E10SpeManDed changes one cell. E10 and E10DiCuiBeni keep their current
                ' values.
                SetField(Me(dt760_015.E10SpeManDedColumn), Value, dt760_015.E10SpeManDedColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E10SpeManDed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E10SpeManDedColumn), dt760_015.E10SpeManDedColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E10"
        Public Property E10() As Long
            Get
                ' E10 sits beside E10AltreSpe, E10SpeManDed and E10DiCuiBeni, yet its getter reads
                ' only E10Column. Nothing in this row adds those three, so E10 holds only what was
                ' last assigned to it.
                Return GetFieldlong(Me(dt760_015.E10Column), dt760_015.E10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E10Column), Value, dt760_015.E10Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E10(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E10Column), dt760_015.E10Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E10DiCuiBeni"
        Public Property E10DiCuiBeni() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E10DiCuiBeniColumn), dt760_015.E10DiCuiBeniColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' E10DiCuiBeni is written independently of E10. The property itself never compares
                ' it with E10 or limits it to E10's value.
                SetField(Me(dt760_015.E10DiCuiBeniColumn), Value, dt760_015.E10DiCuiBeniColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E10DiCuiBeni(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E10DiCuiBeniColumn), dt760_015.E10DiCuiBeniColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E11CoCoCo"
        Public Property E11CoCoCo() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E11CoCoCoColumn), dt760_015.E11CoCoCoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' E11CoCoCo and E11 are separate cells. Assigning one leaves the other unchanged.
                SetField(Me(dt760_015.E11CoCoCoColumn), Value, dt760_015.E11CoCoCoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E11CoCoCo(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E11CoCoCoColumn), dt760_015.E11CoCoCoColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E11"
        Public Property E11() As Long
            Get
                ' E11 reads only E11Column with the flag False. Use E11(flag) when the caller
                ' needs to choose the flag.
                Return GetFieldlong(Me(dt760_015.E11Column), dt760_015.E11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E11Column), Value, dt760_015.E11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E11Column), dt760_015.E11Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E12DiCui"
        Public Property E12DiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E12DiCuiColumn), dt760_015.E12DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' E12DiCui is stored on its own. No accessor here keeps it in step with E12.
                SetField(Me(dt760_015.E12DiCuiColumn), Value, dt760_015.E12DiCuiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E12DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E12DiCuiColumn), dt760_015.E12DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E12"
        Public Property E12() As Long
            Get
                ' E12 is read from its own column only, so a change to E12DiCui is not reflected
                ' here.
                Return GetFieldlong(Me(dt760_015.E12Column), dt760_015.E12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E12Column), Value, dt760_015.E12Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E12Column), dt760_015.E12Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E13"
        Public Property E13() As Long
            Get
                ' E13 has no companion columns in this row. Its two forms differ only in the flag
                ' they pass.
                Return GetFieldlong(Me(dt760_015.E13Column), dt760_015.E13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E13Column), Value, dt760_015.E13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E13(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E13Column), dt760_015.E13Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E14"
        Public Property E14() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E14Column), dt760_015.E14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' As with every setter here, assigning E14 sends the current cell content along
                ' with the new value to SetField.
                SetField(Me(dt760_015.E14Column), Value, dt760_015.E14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E14Column), dt760_015.E14Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E15Altre"
        Public Property E15Altre() As Long
            Get
                ' E15Altre is one of the four E15 sub-lines. Its getter uses E15AltreColumn alone.
                Return GetFieldlong(Me(dt760_015.E15AltreColumn), dt760_015.E15AltreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E15AltreColumn), Value, dt760_015.E15AltreColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E15Altre(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15AltreColumn), dt760_015.E15AltreColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E15_75"
        Public Property E15_75() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15_75Column), dt760_015.E15_75Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' E15_75 is set through its own column. The other E15 sub-lines and E15 keep their
                ' values.
                SetField(Me(dt760_015.E15_75Column), Value, dt760_015.E15_75Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E15_75(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15_75Column), dt760_015.E15_75Column.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E15SpeseNoAdd"
        Public Property E15SpeseNoAdd() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15SpeseNoAddColumn), dt760_015.E15SpeseNoAddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' E15SpeseNoAdd and E15SpeseAdd are separate columns with separate accessors.
                ' Writing one does not clear or adjust the other.
                SetField(Me(dt760_015.E15SpeseNoAddColumn), Value, dt760_015.E15SpeseNoAddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E15SpeseNoAdd(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15SpeseNoAddColumn), dt760_015.E15SpeseNoAddColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E15SpeseAdd"
        Public Property E15SpeseAdd() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15SpeseAddColumn), dt760_015.E15SpeseAddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_015.E15SpeseAddColumn), Value, dt760_015.E15SpeseAddColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E15SpeseAdd(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload reads E15SpeseAdd with the caller's flag. It is the last overload
                ' in the row, since E15 below has none.
                Return GetFieldlong(Me(dt760_015.E15SpeseAddColumn), dt760_015.E15SpeseAddColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region

#Region "E15"
        ''' <summary>
        ''' E15 has only the plain form, which always reads with the flag False. There is no
        ''' E15(bolNegative) overload, so a call that passes a Boolean does not resolve to this
        ''' property. Bridator value is also not summed from E15Altre, E15_75, E15SpeseNoAdd or
        ''' E15SpeseAdd by any accessor in this row.
        ''' </summary>
        Public Property E15() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E15Column), dt760_015.E15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter is the only accessor in the row that references E15Column for
                ' writing, so assigning E15 is the only way the row changes that cell.
                SetField(Me(dt760_015.E15Column), Value, dt760_015.E15Column.ColumnName)
            End Set
        End Property
#End Region

    End Class

#End Region

End Class
