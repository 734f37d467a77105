Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIva_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _IVA_017Row
        Inherits DataRowBase

        ''' <summary>
        ''' Carry-over flag stored as Short. Unlike the amounts, it has no overload with a negative
        ''' flag, and bridator getter passes no such flag to the base helper.
        ''' </summary>
        Public Property RipDaVE() As Short
            Get
                ' Me(column) reads the row's current value. On a deleted row the DataRow indexer
                ' throws before the base helper runs. The column name is passed alongside the
                ' value.
                Return Me.GetFieldShort(Me(dtIVA_017.RipDaVEColumn), dtIVA_017.RipDaVEColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The setter also passes the current cell value, together with the new one and the
                ' column name. This read of the current value also fails on a deleted row.
                Me.SetField(Me(dtIVA_017.RipDaVEColumn), Value, dtIVA_017.RipDaVEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' F38c1 to F46c1 and their c2 partners share one shape: a read/write Long property whose
        ''' getter passes False, and a read-only overload that forwards the caller's flag. Each
        ''' accessor repeats the calls with its own column object, so a change to one line does not
        ''' reach the others.
        ''' </summary>
        Public Property F38c1() As Long
            Get
                ' The default read always passes False. So F38c1 and F38c1(False) return the same
                ' value, and negative amounts are allowed only when a caller asks through the
                ' overload.
                Return Me.GetFieldLong(Me(dtIVA_017.F38c1Column), dtIVA_017.F38c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writes take any Long, including negative values. The negative flag applies only
                ' on the read side, so a stored negative can still come back through the default
                ' getter under the rule it applies for False.
                Me.SetField(Me(dtIVA_017.F38c1Column), Value, dtIVA_017.F38c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is read-only. Visual Basic tells it apart from the read/write property by
        ''' bridator parameter, so all writes must go through the parameterless form.
        ''' </summary>
        Public ReadOnly Property F38c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Passes the caller's flag straight to the base helper. This call differs from the
                ' default getter only in that argument.
                Return Me.GetFieldLong(Me(dtIVA_017.F38c1Column), dtIVA_017.F38c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F38c2 mirrors F38c1 call for call; the only difference is that every accessor uses
        ''' F38c2Column from dtIVA_017.
        ''' </summary>
        Public Property F38c2() As Long
            Get
                ' The column object is used both as the indexer key and as the source of the name,
                ' so the name handed to the helper always belongs to the cell that was read.
                Return Me.GetFieldLong(Me(dtIVA_017.F38c2Column), dtIVA_017.F38c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Arguments go in the order current cell value, new Long value, column name, the
                ' same order every setter here uses; the current value is read before the helper
                ' is called.
                Me.SetField(Me(dtIVA_017.F38c2Column), Value, dtIVA_017.F38c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A call written F38c2(True) binds to this overload because it supplies a Boolean, while
        ''' F38c2 with no argument binds to the read/write form; there is no setter that takes the
        ''' flag.
        ''' </summary>
        Public ReadOnly Property F38c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Example: with -120 stored, F38c2(True) sends -120 and True to the helper and
                ' F38c2 sends -120 and False, so any difference between the two results comes only
                ' from how the helper treats the flag.
                Return Me.GetFieldLong(Me(dtIVA_017.F38c2Column), dtIVA_017.F38c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F39c1 starts the next line pair and follows the same pattern with F39c1Column.
        ''' </summary>
        Public Property F39c1() As Long
            Get
                ' If a column allows nulls, the DataRow indexer returns DBNull.Value for an empty
                ' cell, and that object, not a number, is what the helper receives here.
                Return Me.GetFieldLong(Me(dtIVA_017.F39c1Column), dtIVA_017.F39c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each call names the column twice; when copying a block, both references must be
                ' switched together, or a write could target one column while reporting another's
                ' name.
                Me.SetField(Me(dtIVA_017.F39c1Column), Value, dtIVA_017.F39c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is the only input besides the cell, and nothing is cached, so each call reads
        ''' the row afresh and sees a value set a moment earlier through F39c1.
        ''' </summary>
        Public ReadOnly Property F39c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The DataRow indexer throws ArgumentException for a column that does not belong
                ' to this row's table, so the column must come from the table that owns the row.
                Return Me.GetFieldLong(Me(dtIVA_017.F39c1Column), dtIVA_017.F39c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F39c2 is the second column of line F39 and repeats the F39c1 shape with F39c2Column.
        ''' </summary>
        Public Property F39c2() As Long
            Get
                ' Nothing here clamps or converts the value; any range or sign rule for the
                ' default read lies entirely in the helper called with False.
                Return Me.GetFieldLong(Me(dtIVA_017.F39c2Column), dtIVA_017.F39c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter does no check of its own before calling the helper, so a value of any
                ' sign or size within Long reaches it.
                Me.SetField(Me(dtIVA_017.F39c2Column), Value, dtIVA_017.F39c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A caller who needs the flag set must read through this form, since the parameterless
        ''' getter never passes True.
        ''' </summary>
        Public ReadOnly Property F39c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Only bolNegative differs from the call in the F39c2 getter.
                Return Me.GetFieldLong(Me(dtIVA_017.F39c2Column), dtIVA_017.F39c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F40c1 begins line F40 with F40c1Column; its read and write paths match F38c1.
        ''' </summary>
        Public Property F40c1() As Long
            Get
                ' Because False is a literal in each getter, a different default would have to be
                ' changed in every getter of this shape, one by one.
                Return Me.GetFieldLong(Me(dtIVA_017.F40c1Column), dtIVA_017.F40c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning the same value twice still calls the helper twice; no comparison with
                ' the current value is made in this setter.
                Me.SetField(Me(dtIVA_017.F40c1Column), Value, dtIVA_017.F40c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same overload shape for F40c1, forwarding bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property F40c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F40c1Column), dtIVA_017.F40c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F40c2 mirrors F40c1 with F40c2Column.
        ''' </summary>
        Public Property F40c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F40c2Column), dtIVA_017.F40c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F40c2Column), Value, dtIVA_017.F40c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F40c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F40c2Column), dtIVA_017.F40c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F41c1 and F41c2 follow, each on its own column from dtIVA_017.
        ''' </summary>
        Public Property F41c1() As Long
            Get
                ' Example: after F41c1 = 0, both F41c1 and F41c1(True) pass the stored 0 to the
                ' helper, each with its own flag.
                Return Me.GetFieldLong(Me(dtIVA_017.F41c1Column), dtIVA_017.F41c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F41c1Column), Value, dtIVA_017.F41c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F41c1Column), dtIVA_017.F41c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F41c2 repeats the pair with F41c2Column.
        ''' </summary>
        Public Property F41c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F41c2Column), dtIVA_017.F41c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F41c2Column), Value, dtIVA_017.F41c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F41c2Column), dtIVA_017.F41c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F42c1 and F42c2 keep the same pattern for line F42.
        ''' </summary>
        Public Property F42c1() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F42c1Column), dtIVA_017.F42c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F42c1Column), Value, dtIVA_017.F42c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F42c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F42c1Column), dtIVA_017.F42c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F42c2 uses F42c2Column in all three accessor calls.
        ''' </summary>
        Public Property F42c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F42c2Column), dtIVA_017.F42c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F42c2Column), Value, dtIVA_017.F42c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F42c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F42c2Column), dtIVA_017.F42c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F43c1 and F43c2 keep the same pattern for line F43.
        ''' </summary>
        Public Property F43c1() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F43c1Column), dtIVA_017.F43c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F43c1Column), Value, dtIVA_017.F43c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F43c1Column), dtIVA_017.F43c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F43c2 uses F43c2Column in all three accessor calls.
        ''' </summary>
        Public Property F43c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F43c2Column), dtIVA_017.F43c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F43c2Column), Value, dtIVA_017.F43c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F43c2Column), dtIVA_017.F43c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F44c1 and F44c2 keep the same pattern for line F44.
        ''' </summary>
        Public Property F44c1() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F44c1Column), dtIVA_017.F44c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F44c1Column), Value, dtIVA_017.F44c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F44c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F44c1Column), dtIVA_017.F44c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F44c2 uses F44c2Column in all three accessor calls.
        ''' </summary>
        Public Property F44c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F44c2Column), dtIVA_017.F44c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F44c2Column), Value, dtIVA_017.F44c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F44c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F44c2Column), dtIVA_017.F44c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F45c1 and F45c2 keep the same pattern for line F45.
        ''' </summary>
        Public Property F45c1() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F45c1Column), dtIVA_017.F45c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F45c1Column), Value, dtIVA_017.F45c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F45c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F45c1Column), dtIVA_017.F45c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F45c2 uses F45c2Column in all three accessor calls.
        ''' </summary>
        Public Property F45c2() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F45c2Column), dtIVA_017.F45c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dtIVA_017.F45c2Column), Value, dtIVA_017.F45c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F45c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F45c2Column), dtIVA_017.F45c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F46c1 closes the run of amount properties in the same shape, using F46c1Column.
        ''' </summary>
        Public Property F46c1() As Long
            Get
                Return Me.GetFieldLong(Me(dtIVA_017.F46c1Column), dtIVA_017.F46c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every amount setter, this passes the current cell value first, then the new
                ' value, then the column name.
                Me.SetField(Me(dtIVA_017.F46c1Column), Value, dtIVA_017.F46c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same read-only overload as for the other lines. F46c1(False) matches F46c1.
        ''' </summary>
        Public ReadOnly Property F46c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the F46c1 getter except that the caller's flag replaces the literal
                ' False.
                Return Me.GetFieldLong(Me(dtIVA_017.F46c1Column), dtIVA_017.F46c1Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
