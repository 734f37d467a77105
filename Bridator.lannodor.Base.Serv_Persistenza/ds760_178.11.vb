Partial Public Class ds760_178
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_178Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Code fields are Int16, so they hold -32768 to 32767. They are read through
        ''' GetFieldShort, which takes no negative flag.
        ''' </summary>
        Public Property S48_IVA() As Int16
            Get
                ' The column object and bridator ColumnName must name the same column. When copying a
                ' property, changing one without the other reads one field but passes another
                ' field's name.
                Return GetFieldShort(Me(dt760_178.S48_IVAColumn), _
                                   dt760_178.S48_IVAColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value is already Int16 here, so a number outside that range, such as 40000,
                ' fails when the caller converts it, before SetField runs.
                SetField(Me(dt760_178.S48_IVAColumn), _
                         value, dt760_178.S48_IVAColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same Int16 rules as S48_IVA: no negative flag is available on read.
        ''' </summary>
        Public Property S48_CasiPar() As Int16
            Get
                ' Me(dt760_178.S48_CasiParColumn) reads the row's current value by column object.
                ' GetFieldShort receives only that value and the column name, so the name is the
                ' one column identifier this call passes along.
                Return GetFieldShort(Me(dt760_178.S48_CasiParColumn), _
                                   dt760_178.S48_CasiParColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' SetField gets three arguments in this order: the cell's current content read
                ' through Me(...), the new Int16, then the column name. Every setter in this class
                ' uses the same order.
                SetField(Me(dt760_178.S48_CasiParColumn), _
                         value, dt760_178.S48_CasiParColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each amount comes as a pair. The read-write property always passes False as the negative
        ''' flag, and the read-only overload passes the caller's flag to GetFieldlong. Whatever that
        ''' flag changes, the parameterless getter never asks for it.
        ''' </summary>
        Public Property S49c1() As Int64
            Get
                ' False is fixed here, so S49c1 and S49c1(False) make the identical GetFieldlong
                ' call and always agree. Only S49c1(True) can differ.
                Return GetFieldlong(Me(dt760_178.S49c1Column), dt760_178.S49c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Amount setters take Int64 and use the same column and name pair as the getters,
                ' so reads and writes address one field.
                SetField(Me(dt760_178.S49c1Column), value, dt760_178.S49c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload shares bridator name with the amount property. Visual Basic picks the
        ''' form by argument count: S49c1 alone reads with the negative flag False, and S49c1(True)
        ''' passes True. Writes go only through the parameterless form.
        ''' </summary>
        Public ReadOnly Property S49c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' Example: after assigning S49c1 = 1500, S49c1 and S49c1(False) both hand the
                ' cell's content, the name and False to GetFieldlong. S49c1(True) hands over the
                ' same cell with True, so any difference in its result comes from GetFieldlong
                ' alone.
                Return GetFieldlong(Me(dt760_178.S49c1Column), dt760_178.S49c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S49c4 repeats the S49c1 pattern on its own column. Sections 49 to 54 in this file each
        ''' have one c1 pair and one c4 pair, so there are twelve amount pairs before section 55.
        ''' </summary>
        Public Property S49c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S49c4Column), dt760_178.S49c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Same rule as S49c1: this setter and both getters must name S49c4Column in both
                ' arguments.
                SetField(Me(dt760_178.S49c4Column), value, dt760_178.S49c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two S49c4 forms differ only in their parameter list. If Overloads is added to one of
        ''' them, Visual Basic requires it on the other as well, because the modifier must appear on
        ''' all overloads of a name or on none.
        ''' </summary>
        Public ReadOnly Property S49c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S49c4Column), dt760_178.S49c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount pair names its column six times: twice in each getter and twice in the
        ''' setter. All six must be the same column, or reads and writes of one property reach
        ''' different fields.
        ''' </summary>
        Public Property S50c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S50c1Column), dt760_178.S50c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' Renaming the property affects only its callers. Changing the column reference
                ' here changes which field is written.
                SetField(Me(dt760_178.S50c1Column), value, dt760_178.S50c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like every flag overload in this class, this one is ReadOnly. An assignment such as
        ''' row.S50c1(True) = 5 does not compile, and writes must use the parameterless form.
        ''' </summary>
        Public ReadOnly Property S50c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S50c1Column), dt760_178.S50c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S50c4() As Int64
            Get
                ' The getter shape is identical across the numbered amounts. The only data that
                ' varies from property to property is the column reference.
                Return GetFieldlong(Me(dt760_178.S50c4Column), dt760_178.S50c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S50c4Column), value, dt760_178.S50c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S50c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S50c4Column), dt760_178.S50c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The amounts are stored as Int64. Assigning an Integer such as 70000 widens with no loss,
        ''' so values beyond the 32767 ceiling of the Int16 code fields fit here.
        ''' </summary>
        Public Property S51c1() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S51c1Column), dt760_178.S51c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S51c1Column), value, dt760_178.S51c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S51c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' bolNegative is forwarded unchanged. The overload adds no logic of its own.
                Return GetFieldlong(Me(dt760_178.S51c1Column), dt760_178.S51c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S51c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S51c4Column), dt760_178.S51c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S51c4Column), value, dt760_178.S51c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S51c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S51c4Column), dt760_178.S51c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S52c1() As Int64
            Get
                ' S52c1 follows the same getter shape. Its result depends only on this column's
                ' content and the False flag.
                Return GetFieldlong(Me(dt760_178.S52c1Column), dt760_178.S52c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S52c1Column), value, dt760_178.S52c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S52c1(ByVal bolNegative As Boolean) As Int64
            Get
                ' Passing True here changes only the flag argument to GetFieldlong. The cell read
                ' and the column name are the same as in the parameterless getter.
                Return GetFieldlong(Me(dt760_178.S52c1Column), dt760_178.S52c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S52c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S52c4Column), dt760_178.S52c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S52c4Column), value, dt760_178.S52c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S52c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S52c4Column), dt760_178.S52c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S53c1() As Int64
            Get
                ' This getter reads only S53c1Column. Its result does not depend on the c4 column
                ' of the same section.
                Return GetFieldlong(Me(dt760_178.S53c1Column), dt760_178.S53c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S53c1Column), value, dt760_178.S53c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S53c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S53c1Column), dt760_178.S53c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S53c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S53c4Column), dt760_178.S53c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S53c4Column), value, dt760_178.S53c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S53c4(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S53c4Column), dt760_178.S53c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S54c1() As Int64
            Get
                ' The section 54 getters use the same call shape as the earlier sections, so a
                ' change to that shape must be repeated in every section.
                Return GetFieldlong(Me(dt760_178.S54c1Column), dt760_178.S54c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S54c1Column), value, dt760_178.S54c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S54c1(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S54c1Column), dt760_178.S54c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S54c4() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S54c4Column), dt760_178.S54c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S54c4Column), value, dt760_178.S54c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S54c4(ByVal bolNegative As Boolean) As Int64
            Get
                ' This is the last flag overload of the c1/c4 sections. Section 55 that follows
                ' uses other suffixes but the same call shape.
                Return GetFieldlong(Me(dt760_178.S54c4Column), dt760_178.S54c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Section 55 has suffixes c2, c3 and c5, while sections 49 to 54 have c1 and c4. Each
        ''' property needs a matching column in the table, so a new suffix needs bridator column first.
        ''' </summary>
        Public Property S55c2() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S55c2Column), dt760_178.S55c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S55c2Column), value, dt760_178.S55c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Negative handling is not implemented in the properties themselves. Any change to it
        ''' belongs in GetFieldlong, and there it would affect every Long amount in this class.
        ''' </summary>
        Public ReadOnly Property S55c2(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S55c2Column), dt760_178.S55c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S55c3() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S55c3Column), dt760_178.S55c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S55c3Column), value, dt760_178.S55c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S55c3(ByVal bolNegative As Boolean) As Int64
            Get
                ' This read-only form only forwards the flag, like those of c2 and c5.
                Return GetFieldlong(Me(dt760_178.S55c3Column), dt760_178.S55c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S55c5() As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S55c5Column), dt760_178.S55c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S55c5Column), value, dt760_178.S55c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S55c5(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S55c5Column), dt760_178.S55c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S56Agev() As Int64
            Get
                ' This getter reads S56AgevColumn only. The S56 column is not consulted.
                Return GetFieldlong(Me(dt760_178.S56AgevColumn), dt760_178.S56AgevColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S56AgevColumn), value, dt760_178.S56AgevColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S56Agev(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S56AgevColumn), dt760_178.S56AgevColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property S56VarAum() As Int64
            Get
                ' S56VarAum is read on its own column. It does not depend on S56Agev or on S56.
                Return GetFieldlong(Me(dt760_178.S56VarAumColumn), dt760_178.S56VarAumColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S56VarAumColumn), value, dt760_178.S56VarAumColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S56VarAum(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S56VarAumColumn), dt760_178.S56VarAumColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S56, S56Agev and S56VarAum are separate columns. Nothing in these properties recomputes
        ''' S56 when the other two change, so callers keep them consistent.
        ''' </summary>
        Public Property S56() As Int64
            Get
                ' Example: after setting S56Agev = 100 and S56VarAum = 20, reading S56 returns
                ' whatever its own cell already held. It does not return a value derived from 100
                ' and 20.
                Return GetFieldlong(Me(dt760_178.S56Column), dt760_178.S56Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                SetField(Me(dt760_178.S56Column), value, dt760_178.S56Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property S56(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me(dt760_178.S56Column), dt760_178.S56Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S57 is the only property in this file declared Overloads. Its read-only flag form is
        ''' declared in the other partial part of _760_178Row, so both declarations must keep the
        ''' modifier.
        ''' </summary>
        Public Overloads Property S57() As Int64
            Get
                ' This getter matches the other amounts: the S57 cell, its name and a fixed False.
                Return GetFieldlong(Me(dt760_178.S57Column), dt760_178.S57Column.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                ' The setter writes the S57 column. The S56 cells are left unchanged.
                SetField(Me(dt760_178.S57Column), value, dt760_178.S57Column.ColumnName)
            End Set
        End Property

    End Class

End Class
