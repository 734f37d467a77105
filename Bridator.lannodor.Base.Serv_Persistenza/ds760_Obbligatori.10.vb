Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_005Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each amount field comes as a pair: a read-write property and a read-only overload of
        ''' the same name that takes bolNegative. The plain getter always passes False to
        ''' GetFieldlong, so reading it gives the same result as calling the overload with
        ''' False. How a negative amount is treated is decided inside GetFieldlong, not here.
        ''' </summary>
        Public Property PerdRG_ZTrust() As Long
            Get
                ' The cell value and the column name both come from the same column object, so
                ' they always refer to the same column.
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRG_ZTrustColumn), Me.dt760_005.PerdRG_ZTrustColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The setter takes no negative flag. The value goes to SetField as given,
                ' along with the current cell value and the column name.
                Me.SetField(Me(Me.dt760_005.PerdRG_ZTrustColumn), Value, Me.dt760_005.PerdRG_ZTrustColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so writes always go through the parameterless property.
        ''' In Visual Basic, PerdRG_ZTrust(True) binds to this overload, while PerdRG_ZTrust or
        ''' PerdRG_ZTrust() binds to the read-write one.
        ''' </summary>
        Public ReadOnly Property PerdRG_ZTrust(bolNegative As Boolean) As Long
            Get
                ' The Boolean goes to GetFieldlong unchanged as the third argument and nothing
                ' else is added, so any difference between PerdRG_ZTrust(True) and PerdRG_ZTrust
                ' comes only from how GetFieldlong handles that flag.
                Return Me.GetFieldlong(Me(Me.dt760_005.PerdRG_ZTrustColumn), Me.dt760_005.PerdRG_ZTrustColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S113_DaPN is bound to its own column on dt760_005, and nothing in this class combines it
        ''' with PerdRG_ZTrust or any other amount, so each property reads and writes only its own
        ''' cell.
        ''' </summary>
        Public Property S113_DaPN() As Long
            Get
                ' The column object is looked up through dt760_005 on every read rather than being
                ' cached in the row, so the getter always uses whatever column object the table
                ' exposes for this field at that moment.
                Return Me.GetFieldlong(Me(Me.dt760_005.S113_DaPNColumn), Me.dt760_005.S113_DaPNColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' SetField gets the cell's current value first and the new Value second, then the
                ' column name. Keep that argument order when adding fields so they match every
                ' other setter in this class.
                Me.SetField(Me(Me.dt760_005.S113_DaPNColumn), Value, Me.dt760_005.S113_DaPNColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as PerdRG_ZTrust: the two forms differ only in the flag passed to
        ''' GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S113_DaPN(bolNegative As Boolean) As Long
            Get
                ' S113_DaPN(False) makes exactly the same GetFieldlong call as the plain getter
                ' above, so for reads the two are interchangeable.
                Return Me.GetFieldlong(Me(Me.dt760_005.S113_DaPNColumn), Me.dt760_005.S113_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' When copying a property pair for a new field, the getter, the setter and the overload
        ''' must all name the same column member. If one names a different column that exists, the
        ''' code still compiles, but reads and writes then go to different cells.
        ''' </summary>
        Public Property S166_DaPN() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S166_DaPNColumn), Me.dt760_005.S166_DaPNColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Nothing here checks or converts the value before SetField, so any range or sign
                ' handling for S166_DaPN has to happen in SetField or in the caller.
                Me.SetField(Me(Me.dt760_005.S166_DaPNColumn), Value, Me.dt760_005.S166_DaPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S166_DaPN(bolNegative As Boolean) As Long
            Get
                ' The cell and the column name both come from S166_DaPNColumn, so the name given
                ' to GetFieldlong always belongs to the cell it receives.
                Return Me.GetFieldlong(Me(Me.dt760_005.S166_DaPNColumn), Me.dt760_005.S166_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S184_DaPN() As Long
            Get
                ' The getter is typed Long, a 64-bit signed integer, so GetFieldlong's result
                ' reaches callers without any narrowing in this property.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184_DaPNColumn), Me.dt760_005.S184_DaPNColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Because Value is a Long, a fractional amount cannot be passed through this
                ' setter at all.
                Me.SetField(Me(Me.dt760_005.S184_DaPNColumn), Value, Me.dt760_005.S184_DaPNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S184_DaPN(bolNegative As Boolean) As Long
            Get
                ' Only reads can take the flag. There is no overload that accepts a flag when
                ' writing S184_DaPN.
                Return Me.GetFieldlong(Me(Me.dt760_005.S184_DaPNColumn), Me.dt760_005.S184_DaPNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' In each pair, the property name and its column member differ only by the Column suffix.
        ''' Keep this convention when adding fields, because the other properties are built on it.
        ''' </summary>
        Public Property F_1DaRF_Ires() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1DaRF_IresColumn), Me.dt760_005.F_1DaRF_IresColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The setter writes F_1DaRF_Ires only and leaves H_1DaRH_Ires and the other
                ' columns unchanged.
                Me.SetField(Me(Me.dt760_005.F_1DaRF_IresColumn), Value, Me.dt760_005.F_1DaRF_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F_1DaRF_Ires(bolNegative As Boolean) As Long
            Get
                ' This overload has the same shape as the one for PerdRG_ZTrust, with only the
                ' column member changed.
                Return Me.GetFieldlong(Me(Me.dt760_005.F_1DaRF_IresColumn), Me.dt760_005.F_1DaRF_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H_1DaRH_Ires() As Long
            Get
                ' The read always passes False here, so callers who need the other flag value must
                ' use H_1DaRH_Ires(True) instead.
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRH_IresColumn), Me.dt760_005.H_1DaRH_IresColumn.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.H_1DaRH_IresColumn), Value, Me.dt760_005.H_1DaRH_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H_1DaRH_Ires(bolNegative As Boolean) As Long
            Get
                ' The getter of this overload is the only place that forwards a caller-chosen flag
                ' for H_1DaRH_Ires.
                Return Me.GetFieldlong(Me(Me.dt760_005.H_1DaRH_IresColumn), Me.dt760_005.H_1DaRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S251c1 to S251c5 each map to their own column object, S251c1Column to S251c5Column.
        ''' Adding a field here needs both the property pair and a matching column member on
        ''' _760_005DataTable, or this class does not compile.
        ''' </summary>
        Public Property S251c1() As Long
            Get
                ' S251c1 is the first of five numbered columns. Each of the five reads its own
                ' cell, and none of them adds up or compares with another.
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c1Column), Me.dt760_005.S251c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Writing S251c1 changes only that cell. The other four S251 columns stay as they
                ' were.
                Me.SetField(Me(Me.dt760_005.S251c1Column), Value, Me.dt760_005.S251c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c1(bolNegative As Boolean) As Long
            Get
                ' Apart from the column member, this call matches the one in the S251c1 getter
                ' except for the third argument, which comes from the caller instead of being
                ' fixed at False.
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c1Column), Me.dt760_005.S251c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S251c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c2Column), Me.dt760_005.S251c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' S251c2's setter has the same shape as S251c1's, with the column member changed
                ' in both argument positions.
                Me.SetField(Me(Me.dt760_005.S251c2Column), Value, Me.dt760_005.S251c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c2Column), Me.dt760_005.S251c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S251c3() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c3Column), Me.dt760_005.S251c3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.S251c3Column), Value, Me.dt760_005.S251c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c3(bolNegative As Boolean) As Long
            Get
                ' The overloads for S251c3 and the other S251 columns differ only in which column
                ' they read.
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c3Column), Me.dt760_005.S251c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S251c4() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c4Column), Me.dt760_005.S251c4Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' As with every setter here, the new value goes straight to SetField with no check
                ' of its own.
                Me.SetField(Me(Me.dt760_005.S251c4Column), Value, Me.dt760_005.S251c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c4(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c4Column), Me.dt760_005.S251c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S251c5() As Long
            Get
                ' S251c5 is the last column in the S251 group, and it has both the read-write form
                ' and the flag overload.
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c5Column), Me.dt760_005.S251c5Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.S251c5Column), Value, Me.dt760_005.S251c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S251c5(bolNegative As Boolean) As Long
            Get
                ' The S251 group ends with this overload, so all five of its columns can be read
                ' with a caller-chosen flag.
                Return Me.GetFieldlong(Me(Me.dt760_005.S251c5Column), Me.dt760_005.S251c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The S252, S253 and S254 groups follow the same one-property-pair-per-column rule as
        ''' S251.
        ''' </summary>
        Public Property S252c1() As Long
            Get
                ' The S252 group has only two columns, c1 and c2, each with its own pair of
                ' properties.
                Return Me.GetFieldlong(Me(Me.dt760_005.S252c1Column), Me.dt760_005.S252c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.S252c1Column), Value, Me.dt760_005.S252c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S252c1(bolNegative As Boolean) As Long
            Get
                ' For S252c1, passing False here gives the same result as reading the plain
                ' property.
                Return Me.GetFieldlong(Me(Me.dt760_005.S252c1Column), Me.dt760_005.S252c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S252c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S252c2Column), Me.dt760_005.S252c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' Writing S252c2 goes through the parameterless property only, because its
                ' overload has no setter.
                Me.SetField(Me(Me.dt760_005.S252c2Column), Value, Me.dt760_005.S252c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S252c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S252c2Column), Me.dt760_005.S252c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S253c1() As Long
            Get
                ' The S253 group has three columns, c1 to c3, each with the same getter, setter
                ' and overload shape.
                Return Me.GetFieldlong(Me(Me.dt760_005.S253c1Column), Me.dt760_005.S253c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.S253c1Column), Value, Me.dt760_005.S253c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c1(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S253c1Column), Me.dt760_005.S253c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S253c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S253c2Column), Me.dt760_005.S253c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' The setter gets the current S253c2 cell together with the new value and the
                ' column name, in the same order as the other setters.
                Me.SetField(Me(Me.dt760_005.S253c2Column), Value, Me.dt760_005.S253c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c2(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S253c2Column), Me.dt760_005.S253c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S253c3() As Long
            Get
                ' The read of S253c3 uses False, like every plain getter in this class.
                Return Me.GetFieldlong(Me(Me.dt760_005.S253c3Column), Me.dt760_005.S253c3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.S253c3Column), Value, Me.dt760_005.S253c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S253c3(bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S253c3Column), Me.dt760_005.S253c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S254c1() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S254c1Column), Me.dt760_005.S254c1Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' S254c1's setter follows the same shape as the others and affects only its own
                ' column.
                Me.SetField(Me(Me.dt760_005.S254c1Column), Value, Me.dt760_005.S254c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c1(bolNegative As Boolean) As Long
            Get
                ' Along with S254c2's overload below, this is one of the last two flag overloads
                ' in the class.
                Return Me.GetFieldlong(Me(Me.dt760_005.S254c1Column), Me.dt760_005.S254c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S254c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dt760_005.S254c2Column), Me.dt760_005.S254c2Column.ColumnName, False)
            End Get
            Set(Value As Long)
                Me.SetField(Me(Me.dt760_005.S254c2Column), Value, Me.dt760_005.S254c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S254c2(bolNegative As Boolean) As Long
            Get
                ' This is the last overload that takes a flag. S254c3, which follows, has none.
                Return Me.GetFieldlong(Me(Me.dt760_005.S254c2Column), Me.dt760_005.S254c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S254c3 has only the read-write form, with no overload taking a Boolean. Reads of it
        ''' therefore always pass False to GetFieldlong.
        ''' </summary>
        Public Property S254c3() As Long
            Get
                ' There is no Boolean overload for this field, so a caller who wants a different
                ' flag for S254c3 has no property to do it and would have to call GetFieldlong
                ' directly.
                Return Me.GetFieldlong(Me(Me.dt760_005.S254c3Column), Me.dt760_005.S254c3Column.ColumnName, False)
            End Get
            Set(Value As Long)
                ' This setter has the same form as the setters of the fields that do have
                ' overloads, so writes to S254c3 behave like the others in this class.
                Me.SetField(Me(Me.dt760_005.S254c3Column), Value, Me.dt760_005.S254c3Column.ColumnName)
            End Set
        End Property

    End Class

End Class
