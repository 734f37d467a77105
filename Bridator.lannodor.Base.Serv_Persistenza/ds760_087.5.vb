Option Strict Off
Option Explicit On

Partial Public Class ds760_087
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _760_087Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' C_FraRH has only this read-only form taking the flag. Every read of it must choose the
        ''' sign handling explicitly, and it cannot be assigned through a property as the other
        ''' columns can.
        ''' </summary>
        Public ReadOnly Property C_FraRH(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' Indexing the row by the DataColumn object needs the column to belong to this
                ' row's table. ADO.NET throws ArgumentException if it belongs to another table.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRHColumn), Me.dt760_087.C_FraRHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The plain getter is the same as the flagged form below called with False. Changing the
        ''' False here changes what every caller of the parameterless property sees, while callers
        ''' of the flagged form are unaffected.
        ''' </summary>
        Public Property C_FraRL() As [Decimal]
            Get
                ' The first argument is the raw Object that the indexer returns. A null field
                ' therefore reaches GetFieldDec as DBNull.Value, and that method decides how it
                ' becomes a Decimal.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRLColumn), Me.dt760_087.C_FraRLColumn.ColumnName, False)
            End Get
            Set
                ' The setter has no flag, so the assigned amount is handed to SetField as given.
                ' Whatever sign the flagged getter applies is not reversed on write.
                Me.SetField(Me(Me.dt760_087.C_FraRLColumn), value, Me.dt760_087.C_FraRLColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload shares bridator name with the read-write property above. Callers who pass True
        ''' here and compare the result with the parameterless getter may get different values for
        ''' the same stored amount.
        ''' </summary>
        Public ReadOnly Property C_FraRL(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' Only the third argument differs from the parameterless getter. The value and
                ' column name are the same, so any difference between C_FraRL and C_FraRL(True)
                ' comes from how GetFieldDec uses the flag.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRLColumn), Me.dt760_087.C_FraRLColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C_FraRM repeats the C_FraRL layout: a read-write parameterless property and a read-only
        ''' overload taking the flag, both bound to the same column object.
        ''' </summary>
        Public Property C_FraRM() As [Decimal]
            Get
                ' A plain C_FraRM read resolves to this getter and gives the same result as
                ' C_FraRM(False), because both pass identical arguments.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRMColumn), Me.dt760_087.C_FraRMColumn.ColumnName, False)
            End Get
            Set
                ' The indexer reads the field before SetField runs, so even a write first performs
                ' a read. On a row in the Deleted state that read makes the DataRow indexer throw
                ' before anything is stored.
                Me.SetField(Me(Me.dt760_087.C_FraRMColumn), value, Me.dt760_087.C_FraRMColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Being ReadOnly, this overload cannot be assigned, and a statement such as C_FraRM(True)
        ''' = x does not compile. Every write through these properties therefore goes through the
        ''' parameterless setter.
        ''' </summary>
        Public ReadOnly Property C_FraRM(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' The flag is forwarded unchanged; nothing here checks it or relates it to any
                ' other column.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRMColumn), Me.dt760_087.C_FraRMColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C_FraRO has the same getter, setter and flagged read as its neighbours, differing only
        ''' in which column object it uses.
        ''' </summary>
        Public Property C_FraRO() As [Decimal]
            Get
                ' For example, if GetFieldDec returns a different number when the flag is True,
                ' switching a caller from C_FraRO to C_FraRO(True) changes the result while the
                ' stored amount stays the same.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraROColumn), Me.dt760_087.C_FraROColumn.ColumnName, False)
            End Get
            Set
                ' This setter adds no range, sign or null check of its own; any conversion or
                ' rejection of value happens inside SetField.
                Me.SetField(Me(Me.dt760_087.C_FraROColumn), value, Me.dt760_087.C_FraROColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_FraRO(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' The indexer here takes no DataRowVersion, so it reads the default version. While
                ' the row is in an edit begun with BeginEdit, the proposed value rather than the
                ' current one reaches GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraROColumn), Me.dt760_087.C_FraROColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' C_FraRW is the last C_Fra column with a setter; C_FraRH above has only the flagged read.
        ''' </summary>
        Public Property C_FraRW() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRWColumn), Me.dt760_087.C_FraRWColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.C_FraRWColumn), value, Me.dt760_087.C_FraRWColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C_FraRW(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' Indexing by the column object rather than by name avoids a lookup in the Columns
                ' collection on each read, while ColumnName is still passed for GetFieldDec to
                ' use.
                Return Me.GetFieldDec(Me(Me.dt760_087.C_FraRWColumn), Me.dt760_087.C_FraRWColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The D_ columns below use exactly the same accessors as the C_Fra ones, so a change to
        ''' GetFieldDec or SetField affects every property of this row class at once.
        ''' </summary>
        Public Property D_IE() As [Decimal]
            Get
                ' The same column is named twice: by bridator object to fetch the row value, and by bridator
                ' ColumnName string. If the column is renamed in the table, both stay in step
                ' because the name is read from the column at run time.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_IEColumn), Me.dt760_087.D_IEColumn.ColumnName, False)
            End Get
            Set
                ' Reading and writing go through the same column object, so a value set here is
                ' what the parameterless getter returns next, subject only to what GetFieldDec
                ' does with the stored value.
                Me.SetField(Me(Me.dt760_087.D_IEColumn), value, Me.dt760_087.D_IEColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Overload resolution picks by argument count: D_IE reads or writes through the property
        ''' above, while D_IE(x) always binds here and can only be read.
        ''' </summary>
        Public ReadOnly Property D_IE(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_IEColumn), Me.dt760_087.D_IEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_IK() As [Decimal]
            Get
                ' As with every parameterless getter in this class, the flag is fixed at False, so
                ' the result matches the flagged form called with False.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_IKColumn), Me.dt760_087.D_IKColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_IKColumn), value, Me.dt760_087.D_IKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_IK(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' Passing a Boolean variable rather than a literal lets a caller decide the flag
                ' at run time, applying one setting to every column it reads.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_IKColumn), Me.dt760_087.D_IKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RA() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RAColumn), Me.dt760_087.D_RAColumn.ColumnName, False)
            End Get
            Set
                ' Example: reading D_RA(True) and assigning that result to D_RA stores whatever
                ' the flagged read produced. The round trip leaves the field unchanged only when
                ' the two forms agree for that stored value.
                Me.SetField(Me(Me.dt760_087.D_RAColumn), value, Me.dt760_087.D_RAColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RA(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RAColumn), Me.dt760_087.D_RAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RB() As [Decimal]
            Get
                ' D_RB differs from D_RA only in the column, and the column objects used here are
                ' all members of the object reached through dt760_087.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RBColumn), Me.dt760_087.D_RBColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RBColumn), value, Me.dt760_087.D_RBColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RB(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RBColumn), Me.dt760_087.D_RBColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_CE() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_CEColumn), Me.dt760_087.D_CEColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_CEColumn), value, Me.dt760_087.D_CEColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_CE(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_CEColumn), Me.dt760_087.D_CEColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_TR() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_TRColumn), Me.dt760_087.D_TRColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_TRColumn), value, Me.dt760_087.D_TRColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_TR(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_TRColumn), Me.dt760_087.D_TRColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RC() As [Decimal]
            Get
                ' Arguments are evaluated left to right, so the field value is fetched before
                ' ColumnName is read. Both come from the same column, so the order does not change
                ' the result.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RCColumn), Me.dt760_087.D_RCColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RCColumn), value, Me.dt760_087.D_RCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RC(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RCColumn), Me.dt760_087.D_RCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RD() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RDColumn), Me.dt760_087.D_RDColumn.ColumnName, False)
            End Get
            Set
                ' With Option Strict Off, a caller may assign a Double here and it is implicitly
                ' narrowed to Decimal at the call site. Option Strict On would reject that
                ' assignment.
                Me.SetField(Me(Me.dt760_087.D_RDColumn), value, Me.dt760_087.D_RDColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RD(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RDColumn), Me.dt760_087.D_RDColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RE() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_REColumn), Me.dt760_087.D_REColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_REColumn), value, Me.dt760_087.D_REColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RE(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_REColumn), Me.dt760_087.D_REColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RF() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RFColumn), Me.dt760_087.D_RFColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RFColumn), value, Me.dt760_087.D_RFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RF(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RFColumn), Me.dt760_087.D_RFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RG() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RGColumn), Me.dt760_087.D_RGColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RGColumn), value, Me.dt760_087.D_RGColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RG(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RGColumn), Me.dt760_087.D_RGColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RS() As [Decimal]
            Get
                ' D_RS sits between D_RG and D_RH, out of alphabetical order. Each property is
                ' independent, so their order in the class has no effect on behaviour.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RSColumn), Me.dt760_087.D_RSColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RSColumn), value, Me.dt760_087.D_RSColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RS(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RSColumn), Me.dt760_087.D_RSColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RH() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RHColumn), Me.dt760_087.D_RHColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RHColumn), value, Me.dt760_087.D_RHColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RH(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RHColumn), Me.dt760_087.D_RHColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RI() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RIColumn), Me.dt760_087.D_RIColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RIColumn), value, Me.dt760_087.D_RIColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RI(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RIColumn), Me.dt760_087.D_RIColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property D_RK() As [Decimal]
            Get
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RKColumn), Me.dt760_087.D_RKColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Me(Me.dt760_087.D_RKColumn), value, Me.dt760_087.D_RKColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property D_RK(ByVal bolNegative As [Boolean]) As [Decimal]
            Get
                ' This is the last flagged read. Like every flagged form in this class it is
                ' ReadOnly and passes bolNegative straight to GetFieldDec with this column's value
                ' and name.
                Return Me.GetFieldDec(Me(Me.dt760_087.D_RKColumn), Me.dt760_087.D_RKColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
