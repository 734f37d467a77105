Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_015
    Inherits DataSetBase

    Partial Public Class _760_015Row
        Inherits DataRowBase

        ''' <summary>
        ''' The text fields CodCom through CapAt have no validation here. The given string goes
        ''' straight to SetField along with the column name.
        ''' </summary>
        Public Property CodCom() As String
            Get
                ' The row indexer, given the column object, returns the field's current value as
                ' an Object, which can be DBNull for an unset field. GetFieldString receives it
                ' with the column name and decides the String handed back. ADO.NET throws if the
                ' current version of a row in the Deleted state is read this way.
                Return GetFieldString(Me(dt760_015.CodComColumn), dt760_015.CodComColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The lowercase value is the Value parameter, because Visual Basic names ignore
                ' case. The field's current content is the first argument, and the explicit Of
                ' String fixes the generic type to the property type.
                SetField(Of String)(Me(dt760_015.CodComColumn), value, dt760_015.CodComColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ComAt follows the CodCom pattern exactly. The column name comes from the column object
        ''' at run time rather than from a literal, so it always matches the column being indexed.
        ''' </summary>
        Public Property ComAt() As String
            Get
                Return GetFieldString(Me(dt760_015.ComAtColumn), dt760_015.ComAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Any String, including Nothing or an empty one, goes on to SetField unchanged.
                ' Any length limit on the column is left to ADO.NET and SetField.
                SetField(Of String)(Me(dt760_015.ComAtColumn), value, dt760_015.ComAtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProAt, IndAt and CapAt repeat the same read and write path. Editing one accessor changes
        ''' none of the others, so a change meant for all text fields must be made in each of them.
        ''' </summary>
        Public Property ProAt() As String
            Get
                Return GetFieldString(Me(dt760_015.ProAtColumn), dt760_015.ProAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_015.ProAtColumn), value, dt760_015.ProAtColumn.ColumnName)
            End Set
        End Property

        Public Property IndAt() As String
            Get
                Return GetFieldString(Me(dt760_015.IndAtColumn), dt760_015.IndAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_015.IndAtColumn), value, dt760_015.IndAtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CapAt is the last text field. From CausaEsclStudi onward the properties are numeric and
        ''' read through GetFieldShort or GetFieldlong instead of GetFieldString.
        ''' </summary>
        Public Property CapAt() As String
            Get
                Return GetFieldString(Me(dt760_015.CapAtColumn), dt760_015.CapAtColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dt760_015.CapAtColumn), value, dt760_015.CapAtColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CausaEsclStudi is the only property in this class whose setter refuses values. The
        ''' getter has no matching check.
        ''' </summary>
        Public Property CausaEsclStudi() As Short
            Get
                ' The read applies no list check. A value placed in the column without this
                ' setter, such as through the row indexer or a Merge, comes back unchanged even
                ' when it is not an allowed code.
                Return GetFieldShort(Me(dt760_015.CausaEsclStudiColumn), dt760_015.CausaEsclStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The check is textual: the value's decimal text must occur somewhere in this
                ' pipe-separated string. With the current codes this admits exactly the listed
                ' values, because every digit run inside the string (1, 4, 5, 14, 15) is itself a
                ' listed code. Any new code must keep that true. For example, adding 100 would
                ' also let 10 through, since "10" is a substring of "100".
                Dim strAllowedValues As String = "0|1|2|3|4|5|6|14|15"
                ' A negative value's text starts with a sign character that the list does not
                ' contain, so negatives are rejected here too.
                If strAllowedValues.Contains(Value.ToString) = False Then
                    ' A rejected value opens a modal message box and the setter returns without
                    ' writing. The column keeps bridator previous value, and the caller gets no
                    ' exception or other signal that the assignment was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CausaEsclStudi della tabella 760_015", Value.ToString))
                Else
                    ' Only listed codes reach this write, so the Short stored for this column
                    ' always passes the check above when set through this property.
                    SetField(Of Short)(Me(dt760_015.CausaEsclStudiColumn), value, dt760_015.CausaEsclStudiColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' AdegIva is a Short like CausaEsclStudi but has no allowed-list check, so any Short value
        ''' is written.
        ''' </summary>
        Public Property AdegIva() As Short
            Get
                ' AdegIva reads through GetFieldShort like CausaEsclStudi, so both Short columns
                ' come back through the same helper.
                Return GetFieldShort(Me(dt760_015.AdegIvaColumn), dt760_015.AdegIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Negative values, and values such as 7 or 100 that the CausaEsclStudi setter
                ' would refuse, are written here with no message box.
                SetField(Of Short)(Me(dt760_015.AdegIvaColumn), value, dt760_015.AdegIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' From here on each amount is a Long exposed twice: as a read/write property and as a
        ''' read-only overload taking bolNegative, both bound to one column. Renaming or retyping a
        ''' column means changing both members together.
        ''' </summary>
        Public Property IvaStudi() As Long
            Get
                ' This getter calls GetFieldlong without the flag, so the result is whatever that
                ' helper gives by default. The overload below is the only way to pass bolNegative
                ' for this column.
                Return GetFieldlong(Me(dt760_015.IvaStudiColumn), dt760_015.IvaStudiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' No sign or range rule is applied before the write, so a negative amount is
                ' stored as given.
                SetField(Of Long)(Me(dt760_015.IvaStudiColumn), value, dt760_015.IvaStudiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload reads the same column as the parameterless IvaStudi and passes
        ''' the flag through to GetFieldlong. Writes go only through the parameterless property.
        ''' Every Long field below follows the same pattern.
        ''' </summary>
        Public ReadOnly Property IvaStudi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.IvaStudiColumn), dt760_015.IvaStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' S83c1 repeats the IvaStudi pair: a read/write property and a read-only overload, both
        ''' indexing S83c1Column.
        ''' </summary>
        Public Property S83c1() As Long
            Get
                Return GetFieldlong(Me(dt760_015.S83c1Column), dt760_015.S83c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.S83c1Column), value, dt760_015.S83c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload takes a parameter, S83c1 written with no argument resolves to the
        ''' read/write property, while S83c1(True) or S83c1(False) resolves to this one.
        ''' </summary>
        Public ReadOnly Property S83c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.S83c1Column), dt760_015.S83c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E2, E3 and E4 each bind to their own column. No value among them is derived from another
        ''' in this class.
        ''' </summary>
        Public Property E2() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E2Column), dt760_015.E2Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E2Column), value, dt760_015.E2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E2(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing bolNegative is the only difference from the E2 getter above. The column
                ' and the column name are the same.
                Return GetFieldlong(Me(dt760_015.E2Column), dt760_015.E2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E3() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E3Column), dt760_015.E3Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E3Column), value, dt760_015.E3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E3Column), dt760_015.E3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E4() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E4Column), dt760_015.E4Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                ' E4 can be written only through this parameterless property, because the overload
                ' taking bolNegative has no setter.
                SetField(Of Long)(Me(dt760_015.E4Column), value, dt760_015.E4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E4Column), dt760_015.E4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E5Perd, E5DiCui and E5 are independent columns here. Setting one does not update the
        ''' others, and no sum or check between them is computed in this class.
        ''' </summary>
        Public Property E5Perd() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E5PerdColumn), dt760_015.E5PerdColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E5PerdColumn), value, dt760_015.E5PerdColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E5Perd(ByVal bolNegative As Boolean) As Long
            Get
                ' Each overload must name the same column as its read/write twin. Here both use
                ' E5PerdColumn, not E5Column.
                Return GetFieldlong(Me(dt760_015.E5PerdColumn), dt760_015.E5PerdColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E5DiCui() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E5DiCuiColumn), dt760_015.E5DiCuiColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E5DiCuiColumn), value, dt760_015.E5DiCuiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E5DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E5DiCuiColumn), dt760_015.E5DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E5 is read and written like E5Perd and E5DiCui, through its own E5Column.
        ''' </summary>
        Public Property E5() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E5Column), dt760_015.E5Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E5Column), value, dt760_015.E5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E5Column), dt760_015.E5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E6 sits between the E5 and E7 groups and follows the same pair pattern.
        ''' </summary>
        Public Property E6() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E6Column), dt760_015.E6Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E6Column), value, dt760_015.E6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E6Column), dt760_015.E6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E7Quote, E7Magg, E7Magg_29, E7c1 and E7 are five separate columns. Nothing here combines
        ''' them, so changing E7Quote leaves E7 as it was.
        ''' </summary>
        Public Property E7Quote() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7QuoteColumn), dt760_015.E7QuoteColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E7QuoteColumn), value, dt760_015.E7QuoteColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Quote(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7QuoteColumn), dt760_015.E7QuoteColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E7Magg() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7MaggColumn), dt760_015.E7MaggColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E7MaggColumn), value, dt760_015.E7MaggColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Magg(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7MaggColumn), dt760_015.E7MaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E7Magg_29 is distinct from E7Magg. Each pair indexes its own column object, so the
        ''' suffixed name refers to a different field.
        ''' </summary>
        Public Property E7Magg_29() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7Magg_29Column), dt760_015.E7Magg_29Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E7Magg_29Column), value, dt760_015.E7Magg_29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7Magg_29(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7Magg_29Column), dt760_015.E7Magg_29Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property E7c1() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7c1Column), dt760_015.E7c1Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E7c1Column), value, dt760_015.E7c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7c1Column), dt760_015.E7c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E7 comes after its similarly named columns in declaration order but, like them, is a
        ''' plain stored value.
        ''' </summary>
        Public Property E7() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7Column), dt760_015.E7Column.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E7Column), value, dt760_015.E7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_015.E7Column), dt760_015.E7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' E8Oneri ends the amounts with the same pair. Like every Long setter here, its setter
        ''' passes the value straight to SetField without a check.
        ''' </summary>
        Public Property E8Oneri() As Long
            Get
                Return GetFieldlong(Me(dt760_015.E8OneriColumn), dt760_015.E8OneriColumn.ColumnName)
            End Get
            Set(ByVal Value As Long)
                SetField(Of Long)(Me(dt760_015.E8OneriColumn), value, dt760_015.E8OneriColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property E8Oneri(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag goes in as the third argument of GetFieldlong, after the column value
                ' and the column name, in the same position as in every other flagged overload in
                ' this class.
                Return GetFieldlong(Me(dt760_015.E8OneriColumn), dt760_015.E8OneriColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
