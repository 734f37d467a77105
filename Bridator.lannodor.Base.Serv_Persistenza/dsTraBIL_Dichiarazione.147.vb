Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTraBIL_Dichiarazione
    Inherits DataSetBase

    Partial Public Class _BIL_088Row
        Inherits DataRowBase

        ''' <summary>
        ''' Each Rich_ property is a String wrapper over one column of dtBIL_088. The getter
        ''' hands the column's current value and bridator name to GetFieldString. The setter hands
        ''' the current value, the new value and the name to SetField. Nothing in this class
        ''' checks, trims or converts the text itself.
        ''' </summary>
        Public Property Rich_N09() As String
            Get
                ' Me(column) reads the Current version of the field. On a row that has been
                ' deleted but not yet accepted, the getter throws
                ' DeletedRowInaccessibleException before GetFieldString runs.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N09Column), dtBIL_088.Rich_N09Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The first argument is the value already stored, read before SetField is
                ' entered; it is not the column. Among the arguments, the only reference to
                ' the column is bridator name string. Because of that read, assigning to this
                ' property on a deleted row throws just as reading it does.
                Me.SetField(Me(Me.dtBIL_088.Rich_N09Column), value, dtBIL_088.Rich_N09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every accessor names one column in four places: the value and the name in the
        ''' getter, and again in the setter. When adding or copying a property, all four must
        ''' point at the same column. Otherwise the helpers receive one column's value paired
        ''' with another column's name.
        ''' </summary>
        Public Property Rich_N10() As String
            Get
                ' The indexer returns Object, so a null field reaches GetFieldString as
                ' DBNull.Value rather than Nothing. The getter performs no cast of its own, and
                ' any DBNull-to-String handling belongs to that helper.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N10Column), dtBIL_088.Rich_N10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The arguments are evaluated left to right before SetField runs, so the stored
                ' value is captured first. If the indexer throws, SetField is never called.
                Me.SetField(Me(Me.dtBIL_088.Rich_N10Column), value, dtBIL_088.Rich_N10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' No accessor caches anything, so each read goes back to the row. It reflects changes made
        ''' through another accessor or directly through the indexer.
        ''' </summary>
        Public Property Rich_N11() As String
            Get
                ' Here there is no local that could shadow it, so the unqualified dtBIL_088 binds
                ' to the same member as Me.dtBIL_088. Value and name therefore come from one table
                ' object.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N11Column), dtBIL_088.Rich_N11Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Between BeginEdit and EndEdit the indexer returns the proposed version. If
                ' SetField stored the first assignment in an edit, a second assignment to Rich_N11
                ' passes that first text as the stored value.
                Me.SetField(Me(Me.dtBIL_088.Rich_N11Column), value, dtBIL_088.Rich_N11Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N12() As String
            Get
                ' ColumnName is read from the DataColumn on every call. Renaming the column at run
                ' time changes the name string handed to the helper without touching this code.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N12Column), dtBIL_088.Rich_N12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning Nothing passes Nothing through unchanged. Whether it becomes DBNull,
                ' an empty string or an error is decided inside SetField.
                Me.SetField(Me(Me.dtBIL_088.Rich_N12Column), value, dtBIL_088.Rich_N12Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N13() As String
            Get
                ' If the column taken from dtBIL_088 belonged to a table other than this row's,
                ' the DataRow indexer would throw ArgumentException. The accessor therefore
                ' depends on dtBIL_088 being the row's own table.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N13Column), dtBIL_088.Rich_N13Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The setter does not read the field back after SetField. A caller that needs the
                ' stored form, after any change SetField makes, must read Rich_N13 again.
                Me.SetField(Me(Me.dtBIL_088.Rich_N13Column), value, dtBIL_088.Rich_N13Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N14() As String
            Get
                ' The getter writes nothing to the row itself. Any side effect of a read comes
                ' from GetFieldString.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N14Column), dtBIL_088.Rich_N14Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example: assigning "abc" to Rich_N14 calls SetField with the field's current
                ' object, then the String "abc", then the column's ColumnName, in that order.
                Me.SetField(Me(Me.dtBIL_088.Rich_N14Column), value, dtBIL_088.Rich_N14Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N15() As String
            Get
                ' The column is looked up through dtBIL_088 on each call rather than held in a
                ' field. dtBIL_088 must therefore be available whenever the property is used.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N15Column), dtBIL_088.Rich_N15Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning the text already held still reads the field and calls SetField. This
                ' accessor does not skip equal values.
                Me.SetField(Me(Me.dtBIL_088.Rich_N15Column), value, dtBIL_088.Rich_N15Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N16() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N16Column), dtBIL_088.Rich_N16Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N16Column), value, dtBIL_088.Rich_N16Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N17() As String
            Get
                ' No property here reads or writes another, so the accessors can be called in any
                ' order and need no set-up sequence.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N17Column), dtBIL_088.Rich_N17Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N17Column), value, dtBIL_088.Rich_N17Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N18() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N18Column), dtBIL_088.Rich_N18Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N18Column), value, dtBIL_088.Rich_N18Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Declaration order does not follow the numeric suffix. Each property touches only the
        ''' column it names, so bridator position among the others does not decide which field it
        ''' reads or writes.
        ''' </summary>
        Public Property Rich_N85() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N85Column), dtBIL_088.Rich_N85Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Example: with Rich_N85 holding DBNull, assigning "x" calls SetField with
                ' DBNull.Value, "x" and the column's name. The old null arrives as the first
                ' argument, not as Nothing.
                Me.SetField(Me(Me.dtBIL_088.Rich_N85Column), value, dtBIL_088.Rich_N85Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N19() As String
            Get
                ' These properties are not declared Overridable, so a derived row class cannot
                ' override how Rich_N19 maps to its column.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N19Column), dtBIL_088.Rich_N19Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N19Column), value, dtBIL_088.Rich_N19Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N20() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N20Column), dtBIL_088.Rich_N20Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N20Column), value, dtBIL_088.Rich_N20Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N21() As String
            Get
                ' After RejectChanges, reading Rich_N21 shows whatever the row then holds. The
                ' getter reads the row at call time and keeps no earlier copy.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N21Column), dtBIL_088.Rich_N21Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N21Column), value, dtBIL_088.Rich_N21Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N22() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N22Column), dtBIL_088.Rich_N22Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N22Column), value, dtBIL_088.Rich_N22Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N23() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N23Column), dtBIL_088.Rich_N23Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N23Column), value, dtBIL_088.Rich_N23Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N24() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N24Column), dtBIL_088.Rich_N24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N24Column), value, dtBIL_088.Rich_N24Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N25() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N25Column), dtBIL_088.Rich_N25Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N25Column), value, dtBIL_088.Rich_N25Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N26() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N26Column), dtBIL_088.Rich_N26Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N26Column), value, dtBIL_088.Rich_N26Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N65() As String
            Get
                ' Rich_N65 sits among the twenties in the file, yet its value argument and name
                ' argument both use Rich_N65Column in getter and setter.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N65Column), dtBIL_088.Rich_N65Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N65Column), value, dtBIL_088.Rich_N65Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N92() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N92Column), dtBIL_088.Rich_N92Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N92Column), value, dtBIL_088.Rich_N92Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N27() As String
            Get
                ' Nothing here checks length. A string longer than the column allows reaches
                ' SetField unchanged, and any MaxLength limit is applied beyond this accessor.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N27Column), dtBIL_088.Rich_N27Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N27Column), value, dtBIL_088.Rich_N27Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N90() As String
            Get
                ' If SetField stores Rich_N90 during an edit and CancelEdit follows, the proposed
                ' value is discarded. The next read then returns the pre-edit field, because the
                ' getter reads the row at call time.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N90Column), dtBIL_088.Rich_N90Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N90Column), value, dtBIL_088.Rich_N90Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N28() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N28Column), dtBIL_088.Rich_N28Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N28Column), value, dtBIL_088.Rich_N28Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N30() As String
            Get
                ' The value parameter is ByVal and String is immutable. Later changes to the
                ' caller's variable do not affect what SetField received.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N30Column), dtBIL_088.Rich_N30Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N30Column), value, dtBIL_088.Rich_N30Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N31() As String
            Get
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N31Column), dtBIL_088.Rich_N31Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N31Column), value, dtBIL_088.Rich_N31Column.ColumnName)
            End Set
        End Property

        Public Property Rich_N32() As String
            Get
                ' Rich_N32 follows the same three-argument pattern as every accessor above. No
                ' list or registry of these properties is kept here, so a new accessor needs only
                ' its own getter and setter.
                Return Me.GetFieldString(Me(Me.dtBIL_088.Rich_N32Column), dtBIL_088.Rich_N32Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtBIL_088.Rich_N32Column), value, dtBIL_088.Rich_N32Column.ColumnName)
            End Set
        End Property

    End Class


End Class
