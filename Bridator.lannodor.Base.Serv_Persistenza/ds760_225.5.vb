' Gives the typed row _760_225Row of ds760_225 one property per column, so callers read and write
' fields by name instead of by index. Getters go through GetFieldlong or GetFieldShort and setters
' through SetField; each call gets the row's current field value and the column's name, both taken
' from the column object held on dt760_225. Amount columns have a writable Long property plus a
' read-only overload whose Boolean is passed on to GetFieldlong, while the plain form passes
' False. Only FlagNX56 checks a value before writing, and no property reads another, so calls may
' come in any order. With Option Strict Off, any narrowing conversion of a helper's result
' compiles without a cast and is checked only at run time.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_225
    Inherits DataSetBase


	Partial Public Class _760_225Row
		Inherits DataRowBase
		

        '--------------------------------------------------------------------------------------------------
        Public Property NX55Acconto() As Long
            Get
                ' GetFieldlong gets three things: the row's current content for this column from
                ' the row indexer, the column's name read from the same column object, and False.
                ' Taking the name from ColumnName rather than a literal keeps it matching the
                ' table's column.
                NX55Acconto = GetFieldlong(Me(dt760_225.NX55AccontoColumn), dt760_225.NX55AccontoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range or sign check happens here, so any Long, including 0 and negative
                ' amounts, goes straight to SetField together with the current field value and the
                ' column name.
                SetField(Me(dt760_225.NX55AccontoColumn), Value, dt760_225.NX55AccontoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares the property name, and Visual Basic picks it by the
        ''' Boolean argument. NX55Acconto and NX55Acconto(False) forward the same flag to
        ''' GetFieldlong, while NX55Acconto(True) forwards True. There is no writable form with the
        ''' flag, so the sign option applies to reads only. Every amount property below repeats this
        ''' same getter, setter and overload pattern with bridator own column.
        ''' </summary>
        Public ReadOnly Property NX55Acconto(ByVal bolNegative As Boolean) As Long
            Get
                NX55Acconto = GetFieldlong(Me(dt760_225.NX55AccontoColumn), dt760_225.NX55AccontoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX55c1() As Long
            Get
                ' NX55c1 to NX55c4 are separate columns with one property pair each; assigning one
                ' never reads or writes the others, so callers can set them in any order.
                NX55c1 = GetFieldlong(Me(dt760_225.NX55c1Column), dt760_225.NX55c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This row keeps no cached copy between setter and getter, so a read after a write
                ' goes back to the row through GetFieldlong.
                SetField(Me(dt760_225.NX55c1Column), Value, dt760_225.NX55c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX55c1(ByVal bolNegative As Boolean) As Long
            Get
                NX55c1 = GetFieldlong(Me(dt760_225.NX55c1Column), dt760_225.NX55c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX55c2() As Long
            Get
                NX55c2 = GetFieldlong(Me(dt760_225.NX55c2Column), dt760_225.NX55c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX55c2Column), Value, dt760_225.NX55c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX55c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Example: NX55c2(True) passes True where NX55c2 passes False. Everything else in
                ' the call is identical, so any difference in the result comes from GetFieldlong
                ' alone.
                NX55c2 = GetFieldlong(Me(dt760_225.NX55c2Column), dt760_225.NX55c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX55c3() As Long
            Get
                NX55c3 = GetFieldlong(Me(dt760_225.NX55c3Column), dt760_225.NX55c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX55c3Column), Value, dt760_225.NX55c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX55c3(ByVal bolNegative As Boolean) As Long
            Get
                NX55c3 = GetFieldlong(Me(dt760_225.NX55c3Column), dt760_225.NX55c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX55c4() As Long
            Get
                ' A new part would need its own column member on dt760_225 as well as properties
                ' here, since every property looks up its column there.
                NX55c4 = GetFieldlong(Me(dt760_225.NX55c4Column), dt760_225.NX55c4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX55c4Column), Value, dt760_225.NX55c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX55c4(ByVal bolNegative As Boolean) As Long
            Get
                NX55c4 = GetFieldlong(Me(dt760_225.NX55c4Column), dt760_225.NX55c4Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property EccUtilGN21() As Long
            Get
                ' Each column is reached through a member of dt760_225 named after it. A property
                ' and its overload use the same column object for both the value lookup and the
                ' name.
                EccUtilGN21 = GetFieldlong(Me(dt760_225.EccUtilGN21Column), dt760_225.EccUtilGN21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.EccUtilGN21Column), Value, dt760_225.EccUtilGN21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccUtilGN21(ByVal bolNegative As Boolean) As Long
            Get
                EccUtilGN21 = GetFieldlong(Me(dt760_225.EccUtilGN21Column), dt760_225.EccUtilGN21Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property EccUtilGC21() As Long
            Get
                EccUtilGC21 = GetFieldlong(Me(dt760_225.EccUtilGC21Column), dt760_225.EccUtilGC21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.EccUtilGC21Column), Value, dt760_225.EccUtilGC21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccUtilGC21(ByVal bolNegative As Boolean) As Long
            Get
                EccUtilGC21 = GetFieldlong(Me(dt760_225.EccUtilGC21Column), dt760_225.EccUtilGC21Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56_IAccGN21() As Long
            Get
                ' The getter has no fallback of its own. What comes back for a missing or DBNull
                ' field is whatever GetFieldlong returns for it.
                NX56_IAccGN21 = GetFieldlong(Me(dt760_225.NX56_IAccGN21Column), dt760_225.NX56_IAccGN21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX56_IAccGN21Column), Value, dt760_225.NX56_IAccGN21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56_IAccGN21(ByVal bolNegative As Boolean) As Long
            Get
                NX56_IAccGN21 = GetFieldlong(Me(dt760_225.NX56_IAccGN21Column), dt760_225.NX56_IAccGN21Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56_IAccGC21() As Long
            Get
                NX56_IAccGC21 = GetFieldlong(Me(dt760_225.NX56_IAccGC21Column), dt760_225.NX56_IAccGC21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX56_IAccGC21Column), Value, dt760_225.NX56_IAccGC21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56_IAccGC21(ByVal bolNegative As Boolean) As Long
            Get
                NX56_IAccGC21 = GetFieldlong(Me(dt760_225.NX56_IAccGC21Column), dt760_225.NX56_IAccGC21Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56_IIAccGN21() As Long
            Get
                NX56_IIAccGN21 = GetFieldlong(Me(dt760_225.NX56_IIAccGN21Column), dt760_225.NX56_IIAccGN21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX56_IIAccGN21Column), Value, dt760_225.NX56_IIAccGN21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56_IIAccGN21(ByVal bolNegative As Boolean) As Long
            Get
                NX56_IIAccGN21 = GetFieldlong(Me(dt760_225.NX56_IIAccGN21Column), dt760_225.NX56_IIAccGN21Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56_IIAccGC21() As Long
            Get
                NX56_IIAccGC21 = GetFieldlong(Me(dt760_225.NX56_IIAccGC21Column), dt760_225.NX56_IIAccGC21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX56_IIAccGC21Column), Value, dt760_225.NX56_IIAccGC21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56_IIAccGC21(ByVal bolNegative As Boolean) As Long
            Get
                NX56_IIAccGC21 = GetFieldlong(Me(dt760_225.NX56_IIAccGC21Column), dt760_225.NX56_IIAccGC21Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property FlagNX56() As Short
            Get
                ' Unlike the amounts, the flag is read with GetFieldShort, which takes no Boolean,
                ' and no overload with one exists. The getter does not apply the 0 or 1 rule, so a
                ' value stored outside that set, such as 2 loaded with the row, is returned as it
                ' is.
                FlagNX56 = GetFieldShort(Me(dt760_225.FlagNX56Column), dt760_225.FlagNX56Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Only 0 and 1 pass this check. The allowed values sit in one string, and the new
                ' value's text is tested as a substring of it. A Short prints only as digits with
                ' an optional minus sign, so "-1", "2" and "10" never match. Adding a multi-digit
                ' value this way also admits bridator pieces: with "0|12" the value 2 would pass,
                ' because "2" is a substring.
                If Not ("0|1".Contains(Value.ToString)) Then
                    ' A rejected value is not written and no exception is raised. The setter shows
                    ' a modal message box naming the value, the column and the table, then
                    ' returns. The row keeps bridator previous flag, and the caller cannot tell from
                    ' the call itself that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FlagNX56 della tabella 760_225", Value.ToString))
                Else
                    ' Reached only when the value's text is found in the allowed list. FlagNX56 =
                    ' 1 becomes "1", which is in "0|1", and is written here. FlagNX56 = 3 becomes
                    ' "3", is not found, and ends at the message box above.
                    SetField(Me(dt760_225.FlagNX56Column), Value, dt760_225.FlagNX56Column.ColumnName)
                End If
            End Set
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56c1() As Long
            Get
                ' The NX56 amounts follow the NX55 pattern unchanged, and FlagNX56 does not gate
                ' them. Setting NX56c1 works whatever the flag holds, since no setter here reads
                ' FlagNX56.
                NX56c1 = GetFieldlong(Me(dt760_225.NX56c1Column), dt760_225.NX56c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX56c1Column), Value, dt760_225.NX56c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56c1(ByVal bolNegative As Boolean) As Long
            Get
                NX56c1 = GetFieldlong(Me(dt760_225.NX56c1Column), dt760_225.NX56c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56c2() As Long
            Get
                NX56c2 = GetFieldlong(Me(dt760_225.NX56c2Column), dt760_225.NX56c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX56c2Column), Value, dt760_225.NX56c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56c2(ByVal bolNegative As Boolean) As Long
            Get
                NX56c2 = GetFieldlong(Me(dt760_225.NX56c2Column), dt760_225.NX56c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX56c3() As Long
            Get
                NX56c3 = GetFieldlong(Me(dt760_225.NX56c3Column), dt760_225.NX56c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is passed on unchanged. No rounding or conversion happens here, since the
                ' property and its argument are both Long.
                SetField(Me(dt760_225.NX56c3Column), Value, dt760_225.NX56c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX56c3(ByVal bolNegative As Boolean) As Long
            Get
                NX56c3 = GetFieldlong(Me(dt760_225.NX56c3Column), dt760_225.NX56c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property EccUtil() As Long
            Get
                ' EccUtil is its own column, apart from EccUtilGN21 and EccUtilGC21. Writing
                ' either of those leaves this one as it was, and the reverse holds too.
                EccUtil = GetFieldlong(Me(dt760_225.EccUtilColumn), dt760_225.EccUtilColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.EccUtilColumn), Value, dt760_225.EccUtilColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property EccUtil(ByVal bolNegative As Boolean) As Long
            Get
                EccUtil = GetFieldlong(Me(dt760_225.EccUtilColumn), dt760_225.EccUtilColumn.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property SezIX_Totc1() As Long
            Get
                ' The total columns are stored like any other amount. Nothing in this row adds up
                ' the columns or keeps a total in step with bridator parts, so writing a part does not
                ' change a total.
                SezIX_Totc1 = GetFieldlong(Me(dt760_225.SezIX_Totc1Column), dt760_225.SezIX_Totc1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Worked case: if SezIX_Totc1 holds 100 and a caller then changes any amount
                ' column, reading SezIX_Totc1 still gives 100 until a new value is assigned
                ' through this setter.
                SetField(Me(dt760_225.SezIX_Totc1Column), Value, dt760_225.SezIX_Totc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezIX_Totc1(ByVal bolNegative As Boolean) As Long
            Get
                ' A total read with True goes through the same GetFieldlong call as the amounts,
                ' so totals and parts share one reading rule.
                SezIX_Totc1 = GetFieldlong(Me(dt760_225.SezIX_Totc1Column), dt760_225.SezIX_Totc1Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property SezIX_Totc2() As Long
            Get
                SezIX_Totc2 = GetFieldlong(Me(dt760_225.SezIX_Totc2Column), dt760_225.SezIX_Totc2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No check ties SezIX_Totc2 to SezIX_Totc1 either. Each accepts any Long,
                ' including negatives.
                SetField(Me(dt760_225.SezIX_Totc2Column), Value, dt760_225.SezIX_Totc2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property SezIX_Totc2(ByVal bolNegative As Boolean) As Long
            Get
                SezIX_Totc2 = GetFieldlong(Me(dt760_225.SezIX_Totc2Column), dt760_225.SezIX_Totc2Column.ColumnName, bolNegative)
            End Get
        End Property

        '--------------------------------------------------------------------------------------------------
        Public Property NX62c1() As Long
            Get
                ' NX62c1 is read and written like the other amounts and is independent of every
                ' column above it.
                NX62c1 = GetFieldlong(Me(dt760_225.NX62c1Column), dt760_225.NX62c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_225.NX62c1Column), Value, dt760_225.NX62c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property NX62c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Last amount in the row. A new column added to the table needs bridator own getter,
                ' setter and Boolean overload written in the same shape to be reachable through
                ' this typed row.
                NX62c1 = GetFieldlong(Me(dt760_225.NX62c1Column), dt760_225.NX62c1Column.ColumnName, bolNegative)
            End Get
        End Property

		

	End Class

End Class
