' Adds typed Long accessors to the row class of the dt760_034 table, grouped by column name. For
' most columns there is a read/write property and a read-only overload of the same name. The
' read/write form reads through GetFieldlong with the flag fixed at False and writes through
' SetField. The overload takes bolNegative and passes it unchanged to GetFieldlong. Both helper
' calls get the row's cell, looked up by the table's column object, together with that same
' column's ColumnName, so both arguments must name one column. Any conversion, and what the flag
' does, is left to the DataRowBase helpers.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_034Row
        Inherits DataRowBase

        ''' <summary>
        ''' A caller reaches this overload by passing an argument, as in row.I_Q9S_Comp(True).
        ''' Because it is ReadOnly, it can never be the target of an assignment.
        ''' </summary>
        Public ReadOnly Property I_Q9S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The row is indexed with the column object itself. Because bolNegative is
                ' forwarded untouched, any effect of True on the returned Long comes from
                ' GetFieldlong, not from this property.
                Return GetFieldlong(Me(dt760_034.I_Q9S_CompColumn), dt760_034.I_Q9S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' With no argument, VB binds to this read/write form. So row.I_Q10S_Comp = 5 goes to the
        ''' setter, and a plain read of row.I_Q10S_Comp uses the flag off.
        ''' </summary>
        Public Property I_Q10S_Comp() As Long
            Get
                ' Passing the literal False makes this read the same call as I_Q10S_Comp(False) on
                ' the overload below. A change to one reading path should be mirrored in the
                ' other.
                Return GetFieldlong(Me(dt760_034.I_Q10S_CompColumn), dt760_034.I_Q10S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' SetField receives the current cell, the new Long and the column's name. Whatever
                ' storing or checking happens is done by that helper.
                SetField(Me(dt760_034.I_Q10S_CompColumn), Value, dt760_034.I_Q10S_CompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload resolution tells this apart from the property above only by its Boolean
        ''' parameter. Dropping the parameter would clash with the read/write form of the same name.
        ''' </summary>
        Public ReadOnly Property I_Q10S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q10S_CompColumn), dt760_034.I_Q10S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Q11AS_Comp and I_Q11BS_Comp are distinct properties bound to distinct DataColumns,
        ''' I_Q11AS_CompColumn and I_Q11BS_CompColumn.
        ''' </summary>
        Public Property I_Q11AS_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q11AS_CompColumn), dt760_034.I_Q11AS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column object and bridator ColumnName must come from the same column, or the
                ' value passed would not match the name that goes with it.
                SetField(Me(dt760_034.I_Q11AS_CompColumn), Value, dt760_034.I_Q11AS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q11AS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative = False this returns what the parameterless getter above
                ' returns, since the two GetFieldlong calls then have identical arguments.
                Return GetFieldlong(Me(dt760_034.I_Q11AS_CompColumn), dt760_034.I_Q11AS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q11BS_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q11BS_CompColumn), dt760_034.I_Q11BS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter writes through I_Q11BS_CompColumn only and does not touch the
                ' I_Q11AS_CompColumn value.
                SetField(Me(dt760_034.I_Q11BS_CompColumn), Value, dt760_034.I_Q11BS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q11BS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q11BS_CompColumn), dt760_034.I_Q11BS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Q12S_Comp through I_Q14S_Comp repeat the same two-property shape and differ only in
        ''' the DataColumn and name they pass.
        ''' </summary>
        Public Property I_Q12S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q12S_CompColumn), dt760_034.I_Q12S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q12S_CompColumn), Value, dt760_034.I_Q12S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q12S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q12S_CompColumn), dt760_034.I_Q12S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q13S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q13S_CompColumn), dt760_034.I_Q13S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q13S_CompColumn), Value, dt760_034.I_Q13S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q13S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q13S_CompColumn), dt760_034.I_Q13S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q14S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q14S_CompColumn), dt760_034.I_Q14S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' If a neighbouring column were left on either argument here, writes to
                ' I_Q14S_Comp would go to another field or be paired with the wrong name. Check
                ' both arguments against the property name.
                SetField(Me(dt760_034.I_Q14S_CompColumn), Value, dt760_034.I_Q14S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q14S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q14S_CompColumn), dt760_034.I_Q14S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Terr and Part variants of Q17 are two separate columns of dt760_034, read and
        ''' written independently of each other.
        ''' </summary>
        Public Property I_Q17TerrS_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q17TerrS_CompColumn), dt760_034.I_Q17TerrS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q17TerrS_CompColumn), Value, dt760_034.I_Q17TerrS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q17TerrS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q17TerrS_CompColumn), dt760_034.I_Q17TerrS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q17PartS_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q17PartS_CompColumn), dt760_034.I_Q17PartS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q17PartS_CompColumn), Value, dt760_034.I_Q17PartS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q17PartS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q17PartS_CompColumn), dt760_034.I_Q17PartS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q18S_Comp() As Long
            Get
                ' This getter uses the flag off. For a read that passes the flag, call I_Q18S_Comp
                ' with a Boolean argument, which selects the overload below.
                Return GetFieldlong(Me(dt760_034.I_Q18S_CompColumn), dt760_034.I_Q18S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q18S_CompColumn), Value, dt760_034.I_Q18S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q18S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q18S_CompColumn), dt760_034.I_Q18S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q20S_Comp() As Long
            Get
                ' The getter and setter of I_Q20S_Comp both name I_Q20S_CompColumn. An edit to one
                ' side must keep the other in step.
                Return GetFieldlong(Me(dt760_034.I_Q20S_CompColumn), dt760_034.I_Q20S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q20S_CompColumn), Value, dt760_034.I_Q20S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q20S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q20S_CompColumn), dt760_034.I_Q20S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Q23S_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q23S_CompColumn), dt760_034.I_Q23S_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q23S_CompColumn), Value, dt760_034.I_Q23S_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q23S_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q23S_CompColumn), dt760_034.I_Q23S_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Q23CS_Comp and I_Q23S_Comp are separate columns, each with bridator own DataColumn. Values
        ''' written to one are not seen through the other.
        ''' </summary>
        Public Property I_Q23CS_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q23CS_CompColumn), dt760_034.I_Q23CS_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q23CS_CompColumn), Value, dt760_034.I_Q23CS_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q23CS_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The flagged read of I_Q23CS_Comp passes bolNegative to GetFieldlong exactly as
                ' the other overloads do, so the flag behaves the same here as for I_Q23S_Comp.
                Return GetFieldlong(Me(dt760_034.I_Q23CS_CompColumn), dt760_034.I_Q23CS_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_T_Comp() As Long
            Get
                ' I_T_Comp follows the same pattern: its getter passes its own column's cell and
                ' name with the flag set to False.
                Return GetFieldlong(Me(dt760_034.I_T_CompColumn), dt760_034.I_T_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_T_CompColumn), Value, dt760_034.I_T_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_T_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_T_CompColumn), dt760_034.I_T_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M1, M2 and M3 properties map to their own columns, I_M1_CompColumn to
        ''' I_M3_CompColumn, and share no state in this class.
        ''' </summary>
        Public Property I_M1_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M1_CompColumn), dt760_034.I_M1_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_M1_CompColumn), Value, dt760_034.I_M1_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_M1_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M1_CompColumn), dt760_034.I_M1_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_M2_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M2_CompColumn), dt760_034.I_M2_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_M2_CompColumn), Value, dt760_034.I_M2_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_M2_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M2_CompColumn), dt760_034.I_M2_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_M3_Comp() As Long
            Get
                ' Reading I_M3_Comp with no argument is equivalent to I_M3_Comp(False). Both
                ' resolve to one GetFieldlong call on I_M3_CompColumn.
                Return GetFieldlong(Me(dt760_034.I_M3_CompColumn), dt760_034.I_M3_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_M3_CompColumn), Value, dt760_034.I_M3_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_M3_Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_M3_CompColumn), dt760_034.I_M3_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Q3E_Comp is the last accessor pair in the row class and uses the same GetFieldlong and
        ''' SetField pattern as those above.
        ''' </summary>
        Public Property I_Q3E_Comp() As Long
            Get
                Return GetFieldlong(Me(dt760_034.I_Q3E_CompColumn), dt760_034.I_Q3E_CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_034.I_Q3E_CompColumn), Value, dt760_034.I_Q3E_CompColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Q3E_Comp(ByVal bolNegative As Boolean) As Long
            Get
                ' The only difference between the two reads of I_Q3E_Comp is that this one
                ' forwards bolNegative, where the getter above passes a fixed False.
                Return GetFieldlong(Me(dt760_034.I_Q3E_CompColumn), dt760_034.I_Q3E_CompColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
