' Gives one row of this dataset typed read and write access to coded dimension pairs: a String
' code column matched with a Long value column, plus one Short flag column. Each getter reads the
' row's stored object through the DataRow indexer for a column of dt760_072. It passes that
' object, with the same column's name, to a base helper chosen by type: GetFieldString,
' GetFieldlong or GetFieldShort. Each setter passes the new value and the same column pair to
' SetField. No member here keeps state of its own, since values live in the underlying DataRow, so
' these properties can be read or written in any order.
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_072
    Inherits DataSetBase
    Partial Public Class _760_072Row
        Inherits DataRowBase

        ''' <summary>
        ''' The code half of position 06. It hands the raw column object to GetFieldString, so the
        ''' helper, not this property, turns the stored value into a String.
        ''' </summary>
        Public Property VarDimCod06() As String
            Get
                ' The column object and the column name both come from
                ' dt760_072.VarDimCod06Column. When copying this pattern to a new position, change
                ' both references together, or the helper gets a value from one column labelled
                ' with another's name.
                Return GetFieldString(Me(dt760_072.VarDimCod06Column), dt760_072.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through SetField on the base row with the same column and name pair
                ' the getter uses, so a value set here reads back through the matching getter.
                SetField(Me(dt760_072.VarDimCod06Column), Value, dt760_072.VarDimCod06Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The value half of position 06. Its getter and the parameterised read-only overload below
        ''' share one name and resolve by argument list.
        ''' </summary>
        Public Property VarDimVal06() As Long
            Get
                ' False is passed explicitly here, so reading VarDimVal06 gives the same result as
                ' VarDimVal06(False). Both reach GetFieldlong with identical arguments.
                Return GetFieldlong(Me(dt760_072.VarDimVal06Column), dt760_072.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The plain property has the only setter for this column. The flag overload is
                ' read-only, so any sign choice applies to reads alone, and SetField stores the
                ' Long as given.
                SetField(Me(dt760_072.VarDimVal06Column), Value, dt760_072.VarDimVal06Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB accepts this read-only property under the same name because bridator parameter list
        ''' differs, and callers pick it by passing the flag. The flag goes to GetFieldlong
        ''' unchanged, so all sign handling lives in the helper and is the same for every position.
        ''' </summary>
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal06Column), dt760_072.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Position 07 repeats the position 06 layout exactly, with only the column references
        ''' changed.
        ''' </summary>
        Public Property VarDimCod07() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod07Column), dt760_072.VarDimCod07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod07Column), Value, dt760_072.VarDimCod07Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal07() As Long
            Get
                ' As with position 06, the default read passes False to GetFieldlong.
                Return GetFieldlong(Me(dt760_072.VarDimVal07Column), dt760_072.VarDimVal07Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal07Column), Value, dt760_072.VarDimVal07Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calling VarDimVal07(True) or VarDimVal07(False) picks this overload. Omitting the
        ''' argument picks the read-write property above, which fixes the flag at False.
        ''' </summary>
        Public ReadOnly Property VarDimVal07(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal07Column), dt760_072.VarDimVal07Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Position 08 follows the same pattern: a String code, a Long value, and a flag-taking
        ''' read-only value overload.
        ''' </summary>
        Public Property VarDimCod08() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod08Column), dt760_072.VarDimCod08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod08Column), Value, dt760_072.VarDimCod08Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal08() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal08Column), dt760_072.VarDimVal08Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal08Column), Value, dt760_072.VarDimVal08Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal08(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal08Column), dt760_072.VarDimVal08Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Numbering jumps from 08 to 11 here. Positions 09 and 10 have no code or value properties
        ''' in this class part; the only member carrying a 10 is FlagIrapVirtuale10 further down.
        ''' </summary>
        Public Property VarDimCod11() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod11Column), dt760_072.VarDimCod11Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod11Column), Value, dt760_072.VarDimCod11Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal11() As Long
            Get
                ' The same default of False applies, so callers wanting the other behaviour must
                ' use the overload below.
                Return GetFieldlong(Me(dt760_072.VarDimVal11Column), dt760_072.VarDimVal11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal11Column), Value, dt760_072.VarDimVal11Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal11(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal11Column), dt760_072.VarDimVal11Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod12() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod12Column), dt760_072.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod12Column), Value, dt760_072.VarDimCod12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A Short column read through GetFieldShort, unlike the Long values. It has no flag
        ''' overload, so its reads always go through the single getter.
        ''' </summary>
        Public Property FlagIrapVirtuale10() As Short
            Get
                Return GetFieldShort(Me(dt760_072.FlagIrapVirtuale10Column), dt760_072.FlagIrapVirtuale10Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' SetField receives a Short here, so the value stays typed as Short up to the
                ' helper.
                SetField(Me(dt760_072.FlagIrapVirtuale10Column), Value, dt760_072.FlagIrapVirtuale10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Declaration order inside the class has no effect on behaviour. This value still pairs
        ''' with VarDimCod12 through bridator own column, even though the flag is declared between them.
        ''' </summary>
        Public Property VarDimVal12() As Long
            Get
                ' The default read passes False, the same as every other value position in this
                ' class.
                Return GetFieldlong(Me(dt760_072.VarDimVal12Column), dt760_072.VarDimVal12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal12Column), Value, dt760_072.VarDimVal12Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload for position 12 reads the same VarDimVal12Column as the property
        ''' above.
        ''' </summary>
        Public ReadOnly Property VarDimVal12(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal12Column), dt760_072.VarDimVal12Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Positions 13 to 18 return to the regular code, value, overload triple with no members in
        ''' between.
        ''' </summary>
        Public Property VarDimCod13() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod13Column), dt760_072.VarDimCod13Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod13Column), Value, dt760_072.VarDimCod13Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal13() As Long
            Get
                ' Reads pass False so they match VarDimVal13(False).
                Return GetFieldlong(Me(dt760_072.VarDimVal13Column), dt760_072.VarDimVal13Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal13Column), Value, dt760_072.VarDimVal13Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal13(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative flows straight into GetFieldlong with no checks in this property.
                Return GetFieldlong(Me(dt760_072.VarDimVal13Column), dt760_072.VarDimVal13Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property VarDimCod14() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod14Column), dt760_072.VarDimCod14Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod14Column), Value, dt760_072.VarDimCod14Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal14() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal14Column), dt760_072.VarDimVal14Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal14Column), Value, dt760_072.VarDimVal14Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal14(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal14Column), dt760_072.VarDimVal14Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Position 15 uses its own VarDimCod15Column and VarDimVal15Column, so writes here touch
        ''' no other position.
        ''' </summary>
        Public Property VarDimCod15() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod15Column), dt760_072.VarDimCod15Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod15Column), Value, dt760_072.VarDimCod15Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal15() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal15Column), dt760_072.VarDimVal15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal15Column), Value, dt760_072.VarDimVal15Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal15(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal15Column), dt760_072.VarDimVal15Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Position 16 code column follows the same GetFieldString and SetField pairing.
        ''' </summary>
        Public Property VarDimCod16() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod16Column), dt760_072.VarDimCod16Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod16Column), Value, dt760_072.VarDimCod16Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal16() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal16Column), dt760_072.VarDimVal16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal16Column), Value, dt760_072.VarDimVal16Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as VarDimVal16 and differs only in forwarding the
        ''' caller's flag.
        ''' </summary>
        Public ReadOnly Property VarDimVal16(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal16Column), dt760_072.VarDimVal16Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The Position 17 code column is separate from its value column, so setting one leaves the
        ''' other unchanged.
        ''' </summary>
        Public Property VarDimCod17() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod17Column), dt760_072.VarDimCod17Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod17Column), Value, dt760_072.VarDimCod17Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal17() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal17Column), dt760_072.VarDimVal17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal17Column), Value, dt760_072.VarDimVal17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property VarDimVal17(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal17Column), dt760_072.VarDimVal17Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Position 18 is the last position in this class part that has both a code and a value
        ''' property.
        ''' </summary>
        Public Property VarDimCod18() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod18Column), dt760_072.VarDimCod18Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dt760_072.VarDimCod18Column), Value, dt760_072.VarDimCod18Column.ColumnName)
            End Set
        End Property
        Public Property VarDimVal18() As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal18Column), dt760_072.VarDimVal18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(dt760_072.VarDimVal18Column), Value, dt760_072.VarDimVal18Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads VarDimVal18Column, forwarding bolNegative as the other position overloads do.
        ''' </summary>
        Public ReadOnly Property VarDimVal18(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_072.VarDimVal18Column), dt760_072.VarDimVal18Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' VarDimCod19 has no matching VarDimVal19 property in this class part, so only the code of
        ''' position 19 can be read or written through here.
        ''' </summary>
        Public Property VarDimCod19() As String
            Get
                Return GetFieldString(Me(dt760_072.VarDimCod19Column), dt760_072.VarDimCod19Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The write uses SetField with VarDimCod19Column, matching the getter's column so
                ' a set value reads back unchanged through GetFieldString.
                SetField(Me(dt760_072.VarDimCod19Column), Value, dt760_072.VarDimCod19Column.ColumnName)
            End Set
        End Property
    End Class

End Class
