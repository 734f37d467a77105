' Exposes the columns of one data row as typed Long properties, built on the row and dataset bases
' from the imported framework namespace. Every column after the first has a parameterless
' read/write property plus a read-only overload that takes bolNegative; the first column has only
' the overload. All reads go through GetFieldlong and all writes through SetField. Each call gets
' the base Item lookup for the column and that column's name, both taken from the same column
' object on dt760_357. The shown properties keep no fields of their own, so every read and write
' acts directly on the underlying row.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_357
    Inherits DataSetBase

    Partial Public Class _760_357Row
        Inherits DataRowBase

        ''' <summary>
        ''' Unlike the fields that follow, this one is declared only in bridator signed read form, so
        ''' every read of it must pass bolNegative explicitly.
        ''' </summary>
        Public ReadOnly Property F63_ReddPerd_EncSpPf(ByVal bolNegative As Boolean) As Long
            Get
                ' The same column object is passed twice, once to index the row and once for
                ' bridator name, so the value and the name always refer to one column. Keep them
                ' paired when copying this pattern.
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F63_ReddPerd_EncSpPfColumn), Me.dt760_357.F63_ReddPerd_EncSpPfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Visual Basic tells the two forms apart by their parameter lists. Calling
        ''' F64_PerditeComp_c1 with no argument binds to this read/write form, and passing a Boolean
        ''' binds to the read-only overload below. This form is the only one that can write the
        ''' column.
        ''' </summary>
        Public Property F64_PerditeComp_c1 As Long
            Get
                ' The fixed False makes this getter match the overload called with False: for any
                ' row, F64_PerditeComp_c1 and F64_PerditeComp_c1(False) return the same Long.
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F64_PerditeComp_c1Column), Me.dt760_357.F64_PerditeComp_c1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The new value goes to SetField together with the base Item lookup and the name
                ' of the same column; any conversion or checking of the value happens inside
                ' SetField, not here.
                Call SetField(MyBase.Item(Me.dt760_357.F64_PerditeComp_c1Column), value, Me.dt760_357.F64_PerditeComp_c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload has no setter, so code that stores a value must use the parameterless form
        ''' above, even if it reads through this one.
        ''' </summary>
        Public ReadOnly Property F64_PerditeComp_c1(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the third argument differs from the plain getter; whatever bolNegative
                ' changes in the returned value is decided inside GetFieldlong.
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F64_PerditeComp_c1Column), Me.dt760_357.F64_PerditeComp_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property has the same shape as F64_PerditeComp_c1 but names the c2 column. Both
        ''' accessors and the overload below must keep pointing at that one column.
        ''' </summary>
        Public Property F64_PerditeComp_c2 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F64_PerditeComp_c2Column), Me.dt760_357.F64_PerditeComp_c2Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Writing here leaves the c1 and c3 columns untouched; each property maps to
                ' exactly one column.
                Call SetField(MyBase.Item(Me.dt760_357.F64_PerditeComp_c2Column), value, Me.dt760_357.F64_PerditeComp_c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of the c2 column, with the same reading rule as the c1 overload.
        ''' </summary>
        Public ReadOnly Property F64_PerditeComp_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F64_PerditeComp_c2Column), Me.dt760_357.F64_PerditeComp_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the third column of the F64 group, handled with the same plain read/write and
        ''' signed-read pair.
        ''' </summary>
        Public Property F64_PerditeComp_c3 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F64_PerditeComp_c3Column), Me.dt760_357.F64_PerditeComp_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter passes the c3 column, not c1 or c2. A copied line that kept an older
                ' column reference would silently write the wrong field.
                Call SetField(MyBase.Item(Me.dt760_357.F64_PerditeComp_c3Column), value, Me.dt760_357.F64_PerditeComp_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading with True or False goes to the same column; only GetFieldlong's treatment of the
        ''' value changes.
        ''' </summary>
        Public ReadOnly Property F64_PerditeComp_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F64_PerditeComp_c3Column), Me.dt760_357.F64_PerditeComp_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property follows the F64 pattern for the F65 column, so F65_Reddito_ENC_PF and
        ''' F65_Reddito_ENC_PF(False) read identically.
        ''' </summary>
        Public Property F65_Reddito_ENC_PF As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F65_Reddito_ENC_PFColumn), Me.dt760_357.F65_Reddito_ENC_PFColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' Stores the value through SetField under the F65 column name; no other column is
                ' touched.
                Call SetField(MyBase.Item(Me.dt760_357.F65_Reddito_ENC_PFColumn), value, Me.dt760_357.F65_Reddito_ENC_PFColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only signed form for F65. Like every overload here, it cannot assign a
        ''' value.
        ''' </summary>
        Public ReadOnly Property F65_Reddito_ENC_PF(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F65_Reddito_ENC_PFColumn), Me.dt760_357.F65_Reddito_ENC_PFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each F66 property names bridator own column in six places: the Item lookup and ColumnName
        ''' in the plain getter, the setter and the signed getter. A copy with one mismatched
        ''' column would read or write one field while passing another's name.
        ''' </summary>
        Public Property F66_AV_CreFondC1 As Long
            Get
                ' The getter's False matches the default reading used by every plain getter in
                ' this row class.
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_CreFondC1Column), Me.dt760_357.F66_AV_CreFondC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' Here the written column and the passed name both come from
                ' F66_AV_CreFondC1Column.
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_CreFondC1Column), value, Me.dt760_357.F66_AV_CreFondC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A caller that needs the bolNegative reading of this column must use this overload; the
        ''' plain property offers no way to pass it.
        ''' </summary>
        Public ReadOnly Property F66_AV_CreFondC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_CreFondC1Column), Me.dt760_357.F66_AV_CreFondC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property repeats the F66 pattern for its own column; only the column reference
        ''' changes between the members of this group.
        ''' </summary>
        Public Property F66_AV_CreEsteroC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_CreEsteroC1Column), Me.dt760_357.F66_AV_CreEsteroC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' The setter writes one column only; related F66 columns are not adjusted when
                ' this one changes.
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_CreEsteroC1Column), value, Me.dt760_357.F66_AV_CreEsteroC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of the same column the setter above writes.
        ''' </summary>
        Public ReadOnly Property F66_AV_CreEsteroC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_CreEsteroC1Column), Me.dt760_357.F66_AV_CreEsteroC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property follows the same pair pattern as the other F66 members.
        ''' </summary>
        Public Property F66_AV_RitC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_RitC1Column), Me.dt760_357.F66_AV_RitC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                ' SetField receives this column's own Item lookup and name, so no other field is
                ' written.
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_RitC1Column), value, Me.dt760_357.F66_AV_RitC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only overload; its result differs from the plain getter only by what
        ''' GetFieldlong does with bolNegative.
        ''' </summary>
        Public ReadOnly Property F66_AV_RitC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_RitC1Column), Me.dt760_357.F66_AV_RitC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain read/write form for its F66 column.
        ''' </summary>
        Public Property F66_AV_EccTrasC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_EccTrasC1Column), Me.dt760_357.F66_AV_EccTrasC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_EccTrasC1Column), value, Me.dt760_357.F66_AV_EccTrasC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of the same column.
        ''' </summary>
        Public ReadOnly Property F66_AV_EccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_EccTrasC1Column), Me.dt760_357.F66_AV_EccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property repeats the F66 pattern with its own column object.
        ''' </summary>
        Public Property F66_AV_CreAltriC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_CreAltriC1Column), Me.dt760_357.F66_AV_CreAltriC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_CreAltriC1Column), value, Me.dt760_357.F66_AV_CreAltriC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read with no setter.
        ''' </summary>
        Public ReadOnly Property F66_AV_CreAltriC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_CreAltriC1Column), Me.dt760_357.F66_AV_CreAltriC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain read/write form; its getter is equivalent to the overload below called
        ''' with False.
        ''' </summary>
        Public Property F66_AV_AccTrasC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_AccTrasC1Column), Me.dt760_357.F66_AV_AccTrasC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_AccTrasC1Column), value, Me.dt760_357.F66_AV_AccTrasC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the property above.
        ''' </summary>
        Public ReadOnly Property F66_AV_AccTrasC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_AccTrasC1Column), Me.dt760_357.F66_AV_AccTrasC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property follows the same pattern for its own F66 column.
        ''' </summary>
        Public Property F66_AV_ImpEstereC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_ImpEstereC1Column), Me.dt760_357.F66_AV_ImpEstereC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_ImpEstereC1Column), value, Me.dt760_357.F66_AV_ImpEstereC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of that column.
        ''' </summary>
        Public ReadOnly Property F66_AV_ImpEstereC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_ImpEstereC1Column), Me.dt760_357.F66_AV_ImpEstereC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the last F66 pair, with the same rules as the rest of the group.
        ''' </summary>
        Public Property F66_AV_ImpSostC1 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_ImpSostC1Column), Me.dt760_357.F66_AV_ImpSostC1Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F66_AV_ImpSostC1Column), value, Me.dt760_357.F66_AV_ImpSostC1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the column that the setter above writes.
        ''' </summary>
        Public ReadOnly Property F66_AV_ImpSostC1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F66_AV_ImpSostC1Column), Me.dt760_357.F66_AV_ImpSostC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Although named as totals, these values are not computed here. The getter returns
        ''' only bridator own column, so any agreement with other columns depends on the code that
        ''' sets them.
        ''' </summary>
        Public Property F118_c1_Tot As Long
            Get
                ' This reads only F118_c1_TotColumn, with the default False reading.
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c1_TotColumn), Me.dt760_357.F118_c1_TotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                ' Setting the value here does not recompute or check it against any other column.
                Call SetField(MyBase.Item(Me.dt760_357.F118_c1_TotColumn), value, Me.dt760_357.F118_c1_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of the c1 total column.
        ''' </summary>
        Public ReadOnly Property F118_c1_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c1_TotColumn), Me.dt760_357.F118_c1_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is shaped like F118_c1_Tot but uses the c2 total column throughout.
        ''' </summary>
        Public Property F118_c2_Tot As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c2_TotColumn), Me.dt760_357.F118_c2_TotColumn.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F118_c2_TotColumn), value, Me.dt760_357.F118_c2_TotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of the c2 total column.
        ''' </summary>
        Public ReadOnly Property F118_c2_Tot(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c2_TotColumn), Me.dt760_357.F118_c2_TotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property uses the same pair pattern as the other F118 columns.
        ''' </summary>
        Public Property F118_c3 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c3Column), Me.dt760_357.F118_c3Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F118_c3Column), value, Me.dt760_357.F118_c3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the read-only overload for c3.
        ''' </summary>
        Public ReadOnly Property F118_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c3Column), Me.dt760_357.F118_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain read/write form for c4.
        ''' </summary>
        Public Property F118_c4 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c4Column), Me.dt760_357.F118_c4Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F118_c4Column), value, Me.dt760_357.F118_c4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of c4.
        ''' </summary>
        Public ReadOnly Property F118_c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c4Column), Me.dt760_357.F118_c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain read/write form for c5.
        ''' </summary>
        Public Property F118_c5 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c5Column), Me.dt760_357.F118_c5Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F118_c5Column), value, Me.dt760_357.F118_c5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of c5.
        ''' </summary>
        Public ReadOnly Property F118_c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c5Column), Me.dt760_357.F118_c5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the plain read/write form for c6, the last column handled here.
        ''' </summary>
        Public Property F118_c6 As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c6Column), Me.dt760_357.F118_c6Column.ColumnName, False)
            End Get
            Set(value As Long)
                Call SetField(MyBase.Item(Me.dt760_357.F118_c6Column), value, Me.dt760_357.F118_c6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the signed read of c6, with the same rules as every other overload in this row.
        ''' </summary>
        Public ReadOnly Property F118_c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(MyBase.Item(Me.dt760_357.F118_c6Column), Me.dt760_357.F118_c6Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
