Partial Public Class ds760_072
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_072Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Among the fields here, F119_c1 has only this read-only overload, so the accessors in
        ''' this class give no way to assign it.
        ''' </summary>
        Public ReadOnly Property F119_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is fetched by Me(...) before GetFieldlong runs. ADO.NET's own checks
                ' therefore come first, such as the row not being deleted and the column belonging
                ' to this row's table.
                Return GetFieldlong(Me(dt760_072.F119_c1Column), dt760_072.F119_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' From here on, each field is a pair of overloads that differ only in their parameters.
        ''' This read/write form's getter is the same read as passing False to the overload that
        ''' follows. Both getters must keep naming the same column.
        ''' </summary>
        Public Property F119_c2() As Long
            Get
                ' Nothing is cached in the row object. Every get re-reads the cell through the
                ' indexer, so two reads can differ if a write lands between them.
                Return GetFieldlong(Me(dt760_072.F119_c2Column), dt760_072.F119_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The cell, the value and the column name travel together. When copying this block
                ' for another field, all three references must name the same column. Otherwise
                ' SetField gets one column's cell labelled with another column's name.
                SetField(Me(dt760_072.F119_c2Column), value, dt760_072.F119_c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This form has no setter. Writes always go through the parameterless property, and only
        ''' reads can pass bolNegative.
        ''' </summary>
        Public ReadOnly Property F119_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong unchanged, with no default or check here, so
                ' whatever True changes in the result comes from GetFieldlong alone.
                Return GetFieldlong(Me(dt760_072.F119_c2Column), dt760_072.F119_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VB binds by argument list: row.F119_c3 = 10 goes to this setter, while row.F119_c3(True)
        ''' binds to the form below and can only be read.
        ''' </summary>
        Public Property F119_c3() As Long
            Get
                ' The getter never tests the cell for DBNull first, so how an empty cell turns
                ' into a Long is decided entirely inside GetFieldlong.
                Return GetFieldlong(Me(dt760_072.F119_c3Column), dt760_072.F119_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter has no range or sign check of its own, so any Long from Long.MinValue
                ' to Long.MaxValue is passed straight to SetField.
                SetField(Me(dt760_072.F119_c3Column), value, dt760_072.F119_c3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' For example, row.F119_c3(True) yields a Long, but writing row.F119_c3(True) = 5 does not
        ''' compile, because this overload is ReadOnly.
        ''' </summary>
        Public ReadOnly Property F119_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' Every accessor here uses the same GetFieldlong call shape, so changing how
                ' GetFieldlong turns a cell into a Long changes every field at once.
                Return GetFieldlong(Me(dt760_072.F119_c3Column), dt760_072.F119_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F119_c4 through F119_c7 repeat the c2 pattern exactly, and the only thing that varies
        ''' between blocks is which column property is named.
        ''' </summary>
        Public Property F119_c4() As Long
            Get
                ' dt760_072.F119_c4Column is evaluated twice per read, once to index the cell and
                ' once for ColumnName, and nothing stores it between the two.
                Return GetFieldlong(Me(dt760_072.F119_c4Column), dt760_072.F119_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter itself opens no BeginEdit or EndEdit bracket, so any edit handling
                ' during this write happens inside SetField or in the caller.
                SetField(Me(dt760_072.F119_c4Column), value, dt760_072.F119_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F119_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c4Column), dt760_072.F119_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F119_c5() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c5Column), dt760_072.F119_c5Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The first argument is the cell's current contents, read by the indexer before
                ' SetField is called, so SetField receives the old value alongside the new one.
                SetField(Me(dt760_072.F119_c5Column), value, dt760_072.F119_c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F119_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c5Column), dt760_072.F119_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F119_c6() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c6Column), dt760_072.F119_c6Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing F119_c6 touches only its own column, and no setter in this class writes
                ' to a second column.
                SetField(Me(dt760_072.F119_c6Column), value, dt760_072.F119_c6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag-taking form adds no state. It is a second entry point onto the same column, not
        ''' a separately stored value.
        ''' </summary>
        Public ReadOnly Property F119_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c6Column), dt760_072.F119_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F119_c7() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c7Column), dt760_072.F119_c7Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F119_c7Column), value, dt760_072.F119_c7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' F119_c7 closes the F119 group. Unlike F119_c1, every member from c2 to c7 has both the
        ''' writable and the flag-taking form.
        ''' </summary>
        Public ReadOnly Property F119_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F119_c7Column), dt760_072.F119_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The F120 group starts at c1, and unlike F119 its c1 also has the writable parameterless
        ''' form, so F120_c1 through F120_c7 can all be assigned.
        ''' </summary>
        Public Property F120_c1() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c1Column), dt760_072.F120_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F120_c1Column), value, dt760_072.F120_c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c1Column), dt760_072.F120_c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c2() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c2Column), dt760_072.F120_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter has no Try block, so any exception from the indexer or from SetField
                ' reaches the caller unchanged.
                SetField(Me(dt760_072.F120_c2Column), value, dt760_072.F120_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True or False is the caller's only influence on the read, since the
                ' column and the cell are fixed by the property chosen.
                Return GetFieldlong(Me(dt760_072.F120_c2Column), dt760_072.F120_c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c3() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c3Column), dt760_072.F120_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The cell is located by the DataColumn object, not by a name string, so the
                ' lookup does not depend on the ColumnName text passed beside it.
                SetField(Me(dt760_072.F120_c3Column), value, dt760_072.F120_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c3Column), dt760_072.F120_c3Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c4() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c4Column), dt760_072.F120_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F120_c4Column), value, dt760_072.F120_c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c4Column), dt760_072.F120_c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c5() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c5Column), dt760_072.F120_c5Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F120_c5Column), value, dt760_072.F120_c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c5Column), dt760_072.F120_c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c6() As Long
            Get
                ' Accessors read and write this one row only. Nothing here iterates the table or
                ' touches other rows.
                Return GetFieldlong(Me(dt760_072.F120_c6Column), dt760_072.F120_c6Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F120_c6Column), value, dt760_072.F120_c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c6Column), dt760_072.F120_c6Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F120_c7() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c7Column), dt760_072.F120_c7Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F120_c7Column), value, dt760_072.F120_c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F120_c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F120_c7Column), dt760_072.F120_c7Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The F121 group leaves the _cN numbering but keeps the same paired pattern. Renaming a
        ''' field means changing both overloads and every column reference in them together.
        ''' </summary>
        Public Property F121_NoTras() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_NoTrasColumn), dt760_072.F121_NoTrasColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F121_NoTrasColumn), value, dt760_072.F121_NoTrasColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121_NoTras(ByVal bolNegative As Boolean) As Long
            Get
                ' The F121 pairs read exactly like the numbered ones, with the same GetFieldlong
                ' call and the same argument order of cell, name and flag.
                Return GetFieldlong(Me(dt760_072.F121_NoTrasColumn), dt760_072.F121_NoTrasColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F121_Tras is a separate column beside F121_NoTras, so a caller that sets one must set
        ''' the other itself if the two are meant to move together.
        ''' </summary>
        Public Property F121_Tras() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_TrasColumn), dt760_072.F121_TrasColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F121_TrasColumn), value, dt760_072.F121_TrasColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121_Tras(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_TrasColumn), dt760_072.F121_TrasColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F121 is bridator own column. Nothing in this class derives it from F121_NoTras or F121_Tras,
        ''' so any relation among the three has to be kept by the code that sets them.
        ''' </summary>
        Public Property F121() As Long
            Get
                ' Reading F121 returns only its stored cell. For example, with F121_NoTras at 3
                ' and F121_Tras at 4, F121 still returns whatever was last written to it, not 7.
                Return GetFieldlong(Me(dt760_072.F121Column), dt760_072.F121Column.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F121Column), value, dt760_072.F121Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121Column), dt760_072.F121Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Att fields form a second set parallel to F121_NoTras, F121_Tras and F121, with one
        ''' Att column per name, each having its own pair of overloads.
        ''' </summary>
        Public Property F121_NoTrasAtt() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_NoTrasAttColumn), dt760_072.F121_NoTrasAttColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F121_NoTrasAttColumn), value, dt760_072.F121_NoTrasAttColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121_NoTrasAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_NoTrasAttColumn), dt760_072.F121_NoTrasAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F121_TrasAtt() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_TrasAttColumn), dt760_072.F121_TrasAttColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F121_TrasAttColumn), value, dt760_072.F121_TrasAttColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121_TrasAtt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121_TrasAttColumn), dt760_072.F121_TrasAttColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Likewise, F121Att is stored and read independently of F121_NoTrasAtt and F121_TrasAtt.
        ''' Writing one never updates the others.
        ''' </summary>
        Public Property F121Att() As Long
            Get
                Return GetFieldlong(Me(dt760_072.F121AttColumn), dt760_072.F121AttColumn.ColumnName, False)
            End Get
            Set(value As Long)
                SetField(Me(dt760_072.F121AttColumn), value, dt760_072.F121AttColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F121Att(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the last accessor in the class. Like every other flag-taking form, it
                ' reads the same cell as its writable partner above, never a different column.
                Return GetFieldlong(Me(dt760_072.F121AttColumn), dt760_072.F121AttColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
