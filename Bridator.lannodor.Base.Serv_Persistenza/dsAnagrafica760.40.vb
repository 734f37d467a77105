Partial Public Class dsAnagrafica760
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_100Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' All counts in this row share one shape. Index the row by the column object, then pass
        ''' that value and the same column's name to a base helper. When adding a count, take the
        ''' column object and bridator ColumnName from the same member, or the value read and the name
        ''' passed on will belong to different columns. Short limits each count to -32768 through
        ''' 32767. A caller narrowing a larger Integer with CShort, for example 40000, gets an
        ''' OverflowException before the setter is reached.
        ''' </summary>
        Public Property NumM_MX_SezIV() As Short
            Get
                ' The DataRow indexer fetches the cell before GetFieldShort sees it. On a deleted
                ' row that read throws DeletedRowInaccessibleException, so the helper never runs.
                Return Me.GetFieldShort(Me(dt760_100.NumM_MX_SezIVColumn), dt760_100.NumM_MX_SezIVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The current cell is read first and passed along with the new value. Setting a
                ' count on a deleted row therefore also throws from the indexer before SetField is
                ' called.
                Me.SetField(Me(dt760_100.NumM_MX_SezIVColumn), value, dt760_100.NumM_MX_SezIVColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NumM_CC_SezI and NumM_CC_SezII are separate columns. Nothing in these properties keeps
        ''' them related, so writing one section count leaves its sibling exactly as it was.
        ''' </summary>
        Public Property NumM_CC_SezI() As Short
            Get
                ' The property does no null check. A DBNull cell reaches GetFieldShort as
                ' DBNull.Value, so how an empty count becomes a Short is decided inside that
                ' helper.
                Return Me.GetFieldShort(Me(dt760_100.NumM_CC_SezIColumn), dt760_100.NumM_CC_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The first argument is the cell as read just before the assignment. During a
                ' BeginEdit, the indexer returns the pending proposed value, so SetField is handed
                ' the previous uncommitted value rather than the original one.
                Me.SetField(Me(dt760_100.NumM_CC_SezIColumn), value, dt760_100.NumM_CC_SezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_CC_SezII() As Short
            Get
                ' The column object must belong to this row's own table. If it does not, the
                ' DataRow indexer throws ArgumentException before GetFieldShort is called.
                Return Me.GetFieldShort(Me(dt760_100.NumM_CC_SezIIColumn), dt760_100.NumM_CC_SezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The same table rule applies on write. A column taken from another table's
                ' columns fails at the indexer, so no value is stored and the row is unchanged.
                Me.SetField(Me(dt760_100.NumM_CC_SezIIColumn), value, dt760_100.NumM_CC_SezIIColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This pair uses the CK columns, not the CC ones. Pointing a CK property at a CC column
        ''' would compile and run, but would silently read and write the sibling count.
        ''' </summary>
        Public Property NumM_CK_SezI() As Short
            Get
                ' During BeginEdit, the indexer's default version is the proposed value. A read
                ' between BeginEdit and EndEdit therefore returns the edited count, not the
                ' committed one.
                Return Me.GetFieldShort(Me(dt760_100.NumM_CK_SezIColumn), dt760_100.NumM_CK_SezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Calling CancelEdit after this write restores the earlier value. The setter
                ' itself keeps no copy of the old value beyond the argument it passes to SetField.
                Me.SetField(Me(dt760_100.NumM_CK_SezIColumn), value, dt760_100.NumM_CK_SezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_CK_SezII() As Short
            Get
                ' Like every getter here, this one reads just one cell. Callers that need a total
                ' of NumM_CK_SezI and NumM_CK_SezII must add the two results themselves.
                Return Me.GetFieldShort(Me(dt760_100.NumM_CK_SezIIColumn), dt760_100.NumM_CK_SezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value parameter is already a Short when it arrives. Any narrowing, and any
                ' failure it causes, happens at the call site and not in this setter.
                Me.SetField(Me(dt760_100.NumM_CK_SezIIColumn), value, dt760_100.NumM_CK_SezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumM_CS65() As Short
            Get
                ' This getter follows the same three-part pattern: indexer, value and column name.
                ' The name string is the second argument, so any message the helper builds can
                ' point at NumM_CS65.
                Return Me.GetFieldShort(Me(dt760_100.NumM_CS65Column), dt760_100.NumM_CS65Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' NumM_CS65 has no section variant in this row, so this setter is the only place
                ' in the class that changes that column.
                Me.SetField(Me(dt760_100.NumM_CS65Column), value, dt760_100.NumM_CS65Column.ColumnName)
            End Set
        End Property

        Public Property NumE_Base() As Short
            Get
                ' NumE_Base is read independently of every NumE_ letter count. No property in this
                ' class derives it from the others.
                Return Me.GetFieldShort(Me(dt760_100.NumE_BaseColumn), dt760_100.NumE_BaseColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Writing NumE_Base does not change any other NumE_ column, because each setter
                ' passes SetField only its own column's cell, value and name.
                Me.SetField(Me(dt760_100.NumE_BaseColumn), value, dt760_100.NumE_BaseColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Ter() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_TerColumn), dt760_100.NumE_TerColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_TerColumn), value, dt760_100.NumE_TerColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Fab() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_FabColumn), dt760_100.NumE_FabColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_FabColumn), value, dt760_100.NumE_FabColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_C() As Short
            Get
                ' The single-letter NumE_ counts are each bound to their own column member. When
                ' editing one, check that all three references in the line name the same member.
                Return Me.GetFieldShort(Me(dt760_100.NumE_CColumn), dt760_100.NumE_CColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_CColumn), value, dt760_100.NumE_CColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_D() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_DColumn), dt760_100.NumE_DColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' For example, writing 3 to NumE_D reads the current NumE_D cell, then passes that
                ' cell, 3 and "NumE_D"'s column name to SetField. NumE_C and NumE_E are not
                ' touched.
                Me.SetField(Me(dt760_100.NumE_DColumn), value, dt760_100.NumE_DColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_E() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_EColumn), dt760_100.NumE_EColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_EColumn), value, dt760_100.NumE_EColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_F() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_FColumn), dt760_100.NumE_FColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_FColumn), value, dt760_100.NumE_FColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_G() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_GColumn), dt760_100.NumE_GColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_GColumn), value, dt760_100.NumE_GColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_H() As Short
            Get
                ' NumE_H, NumE_HSezI and NumE_HSezII are three separate columns. Nothing here
                ' keeps NumE_H equal to the sum of its sections: setting HSezI to 2 and HSezII to
                ' 5 leaves NumE_H wherever it was.
                Return Me.GetFieldShort(Me(dt760_100.NumE_HColumn), dt760_100.NumE_HColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_HColumn), value, dt760_100.NumE_HColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_HSezI() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_HSezIColumn), dt760_100.NumE_HSezIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' A section setter writes only its own column. Any rule linking it to NumE_H must
                ' be enforced by the caller or by the base helpers.
                Me.SetField(Me(dt760_100.NumE_HSezIColumn), value, dt760_100.NumE_HSezIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_HSezII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_HSezIIColumn), dt760_100.NumE_HSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_HSezIIColumn), value, dt760_100.NumE_HSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_I() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_IColumn), dt760_100.NumE_IColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_IColumn), value, dt760_100.NumE_IColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_L() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_LColumn), dt760_100.NumE_LColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_LColumn), value, dt760_100.NumE_LColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_L1() As Short
            Get
                ' NumE_L, NumE_L1, NumE_L2 and NumE_L4 are distinct columns with the same accessor
                ' shape. Copying one of these lines to add another L count means renaming both
                ' column references, not just the property name.
                Return Me.GetFieldShort(Me(dt760_100.NumE_L1Column), dt760_100.NumE_L1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_L1Column), value, dt760_100.NumE_L1Column.ColumnName)
            End Set
        End Property

        Public Property NumE_L2() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_L2Column), dt760_100.NumE_L2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_L2Column), value, dt760_100.NumE_L2Column.ColumnName)
            End Set
        End Property

        Public Property NumE_L4() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_L4Column), dt760_100.NumE_L4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_L4Column), value, dt760_100.NumE_L4Column.ColumnName)
            End Set
        End Property

        Public Property NumE_M() As Short
            Get
                ' NumE_M and its section counts NumE_MSezII and NumE_MSezIII are likewise stored
                ' separately. None of these getters combines them.
                Return Me.GetFieldShort(Me(dt760_100.NumE_MColumn), dt760_100.NumE_MColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_MColumn), value, dt760_100.NumE_MColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_MSezII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_MSezIIColumn), dt760_100.NumE_MSezIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' On a deleted row, this write throws from the indexer just as the read does. No
                ' section of NumE_M can be changed once the row has been deleted.
                Me.SetField(Me(dt760_100.NumE_MSezIIColumn), value, dt760_100.NumE_MSezIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_MSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_MSezIIIColumn), dt760_100.NumE_MSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_MSezIIIColumn), value, dt760_100.NumE_MSezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_Q() As Short
            Get
                ' NumE_Q is read on its own. NumE_QSezIII and NumE_QSezXXV do not feed into it
                ' through this class.
                Return Me.GetFieldShort(Me(dt760_100.NumE_QColumn), dt760_100.NumE_QColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_QColumn), value, dt760_100.NumE_QColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_QSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(dt760_100.NumE_QSezIIIColumn), dt760_100.NumE_QSezIIIColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_QSezIIIColumn), value, dt760_100.NumE_QSezIIIColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_QSezXXV() As Short
            Get
                ' The Roman-numeral suffix is part of the column member's name. A typo between
                ' QSezXXV and QSezIII in the column reference would read the other section's value
                ' without any error.
                Return Me.GetFieldShort(Me(dt760_100.NumE_QSezXXVColumn), dt760_100.NumE_QSezXXVColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Me(dt760_100.NumE_QSezXXVColumn), value, dt760_100.NumE_QSezXXVColumn.ColumnName)
            End Set
        End Property

        Public Property NumE_U() As Short
            Get
                ' NumE_U is the last count in this row. It follows the same rules: one column,
                ' read through the indexer, with that column's own name passed alongside.
                Return Me.GetFieldShort(Me(dt760_100.NumE_UColumn), dt760_100.NumE_UColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' As with every setter above, the current cell is read before SetField runs. A
                ' deleted row or a column from another table fails here, before anything is
                ' stored.
                Me.SetField(Me(dt760_100.NumE_UColumn), value, dt760_100.NumE_UColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
