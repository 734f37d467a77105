' Maps the fields of one row type of a typed dataset onto Long properties, so callers read and
' write amounts by name instead of indexing columns. For every column, the read/write property's
' getter hands three things to GetFieldlong: the row's current value, the column's name and a
' False flag. Its setter hands the current value, the new value and the name to SetField(Of Long).
' Most columns also get a ReadOnly overload of the same name, which forwards a flag chosen by the
' caller instead of False. The row's own storage, reached through Me(column), is the only state
' touched, and the column objects come from dt760_029.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds760_Obbligatori
    Inherits DataSetBase

    Partial Public Class _760_029Row
        Inherits DataRowBase

        ''' <summary>
        ''' The plain getter always passes False as the flag. Existing callers that use the
        ''' property without arguments keep reading the stored amount in bridator usual form. Passing
        ''' True is possible only through the overload with the parameter.
        ''' </summary>
        Public Property N4PerdPiena_Ires As Long
            Get
                ' Both the value and the name come from the same column object, so they always
                ' describe the same field. When a new column is added by copying this block, every
                ' column reference in the getter, the setter and the overload has to be changed
                ' together. Otherwise a value would be read from one column and passed with
                ' another column's name.
                Return Me.GetFieldlong(Me(dt760_029.N4PerdPiena_IresColumn), dt760_029.N4PerdPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The argument order here differs from GetFieldlong: the current value comes
                ' first, the new value second and the name last. Changing one helper's name into
                ' the other's is therefore not enough. Value is typed Long, so an Integer argument
                ' widens implicitly, while a Decimal or Double needs an explicit conversion under
                ' Option Strict On.
                Me.SetField(Of Long)(Me(dt760_029.N4PerdPiena_IresColumn), Value, dt760_029.N4PerdPiena_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload has the same name as the plain property and reads the same column. It
        ''' only forwards the caller's bolNegative to GetFieldlong, with no logic of bridator own.
        ''' Because it is ReadOnly, a value read with the flag set cannot be written back
        ''' through it. All writes to the column go through the plain setter.
        ''' </summary>
        Public ReadOnly Property N4PerdPiena_Ires(ByVal bolNegative As Boolean) As Long
            Get
                ' Called as N4PerdPiena_Ires(False), this getter makes exactly the same
                ' GetFieldlong call as the plain getter above, so the two forms differ only when
                ' True is passed. Visual Basic picks between the two properties by the argument
                ' list: no argument selects the read/write one, and a Boolean argument selects
                ' this one.
                Return Me.GetFieldlong(Me(dt760_029.N4PerdPiena_IresColumn), dt760_029.N4PerdPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Same shape as the pair above, bound to the N4Ricevuta_Ires column. The read/write form
        ''' and the flagged form below read one field, so a value set here is what both getters
        ''' start from.
        ''' </summary>
        Public Property N4Ricevuta_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4Ricevuta_IresColumn), dt760_029.N4Ricevuta_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N4Ricevuta_IresColumn), Value, dt760_029.N4Ricevuta_IresColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag goes through unchanged, so a caller holding a Boolean variable decides on each
        ''' call. For example, row.N4Ricevuta_Ires(isNeg) with isNeg set to False returns what the
        ''' plain property returns.
        ''' </summary>
        Public ReadOnly Property N4Ricevuta_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4Ricevuta_IresColumn), dt760_029.N4Ricevuta_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N4_Ires has its own column object, separate from the two N4 columns above. Nothing in
        ''' this row computes it from them, so any relation between the three values is kept by the
        ''' code that assigns them.
        ''' </summary>
        Public Property N4_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4_IresColumn), dt760_029.N4_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N4_IresColumn), Value, dt760_029.N4_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N4_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N4_IresColumn), dt760_029.N4_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5_daRH_Ires and N5_RH_Ires, further down, refer to different column objects. They are
        ''' separate fields even though their names differ only by the da prefix, so take care to
        ''' pick the right one when reading or writing.
        ''' </summary>
        Public Property N5_daRH_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRH_IresColumn), dt760_029.N5_daRH_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5_daRH_IresColumn), Value, dt760_029.N5_daRH_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_daRH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRH_IresColumn), dt760_029.N5_daRH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Like its neighbours, this property does no arithmetic. Any total that combines N5
        ''' columns has to be worked out by the caller and then stored through the matching setter.
        ''' </summary>
        Public Property N5_daRA_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRA_IresColumn), dt760_029.N5_daRA_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5_daRA_IresColumn), Value, dt760_029.N5_daRA_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_daRA_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRA_IresColumn), dt760_029.N5_daRA_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5_daRB_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRB_IresColumn), dt760_029.N5_daRB_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5_daRB_IresColumn), Value, dt760_029.N5_daRB_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_daRB_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_daRB_IresColumn), dt760_029.N5_daRB_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5PerdNoComp_Ires and N5PerdEsenti_Ires below are independent fields. Setting one leaves
        ''' the other untouched, because each setter writes only to its own column.
        ''' </summary>
        Public Property N5PerdNoComp_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdNoComp_IresColumn), dt760_029.N5PerdNoComp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5PerdNoComp_IresColumn), Value, dt760_029.N5PerdNoComp_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5PerdNoComp_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdNoComp_IresColumn), dt760_029.N5PerdNoComp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5PerdEsenti_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdEsenti_IresColumn), dt760_029.N5PerdEsenti_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5PerdEsenti_IresColumn), Value, dt760_029.N5PerdEsenti_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5PerdEsenti_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5PerdEsenti_IresColumn), dt760_029.N5PerdEsenti_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The setter stores whatever the caller assigns to N5_Ires. Nothing here recalculates it
        ''' when the N5 columns around it change, so a later change to any of them needs an explicit
        ''' new assignment here.
        ''' </summary>
        Public Property N5_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_IresColumn), dt760_029.N5_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5_IresColumn), Value, dt760_029.N5_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_IresColumn), dt760_029.N5_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5ReddNetto_Ires follows the same getter, setter and overload pattern. Its plain getter
        ''' passes False like the rest, so switching a call site from the plain form to the flagged
        ''' form with False changes nothing.
        ''' </summary>
        Public Property N5ReddNetto_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5ReddNetto_IresColumn), dt760_029.N5ReddNetto_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5ReddNetto_IresColumn), Value, dt760_029.N5ReddNetto_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5ReddNetto_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5ReddNetto_IresColumn), dt760_029.N5ReddNetto_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This is the N5_RH_Ires column, not N5_daRH_Ires declared earlier. The two pairs of
        ''' properties look alike but index different columns through dt760_029.
        ''' </summary>
        Public Property N5_RH_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_RH_IresColumn), dt760_029.N5_RH_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5_RH_IresColumn), Value, dt760_029.N5_RH_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5_RH_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5_RH_IresColumn), dt760_029.N5_RH_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N5AltriRedd_Ires and N5RimbOneri_Ires below each bind to their own column. A value
        ''' assigned to one is never mirrored into the other.
        ''' </summary>
        Public Property N5AltriRedd_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5AltriRedd_IresColumn), dt760_029.N5AltriRedd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5AltriRedd_IresColumn), Value, dt760_029.N5AltriRedd_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5AltriRedd_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5AltriRedd_IresColumn), dt760_029.N5AltriRedd_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N5RimbOneri_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5RimbOneri_IresColumn), dt760_029.N5RimbOneri_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N5RimbOneri_IresColumn), Value, dt760_029.N5RimbOneri_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N5RimbOneri_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N5RimbOneri_IresColumn), dt760_029.N5RimbOneri_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The three N6Da columns that follow each bind to their own column object: N6DaRH14_Ires,
        ''' N6DaRF58_Ires and N6DaRF63_Ires. Making a new one by copying means changing all of its
        ''' column references in the getter, the setter and the overload.
        ''' </summary>
        Public Property N6DaRH14_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6DaRH14_IresColumn), dt760_029.N6DaRH14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N6DaRH14_IresColumn), Value, dt760_029.N6DaRH14_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6DaRH14_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6DaRH14_IresColumn), dt760_029.N6DaRH14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N6DaRF58_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6DaRF58_IresColumn), dt760_029.N6DaRF58_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N6DaRF58_IresColumn), Value, dt760_029.N6DaRF58_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6DaRF58_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6DaRF58_IresColumn), dt760_029.N6DaRF58_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N6DaRF63_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6DaRF63_IresColumn), dt760_029.N6DaRF63_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N6DaRF63_IresColumn), Value, dt760_029.N6DaRF63_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6DaRF63_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6DaRF63_IresColumn), dt760_029.N6DaRF63_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N6Ese_Ires keeps the same pairing, a read/write property with False in its getter plus a
        ''' ReadOnly overload that forwards the caller's flag. Both read the one N6Ese_Ires column.
        ''' </summary>
        Public Property N6Ese_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6Ese_IresColumn), dt760_029.N6Ese_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(dt760_029.N6Ese_IresColumn), Value, dt760_029.N6Ese_IresColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N6Ese_Ires(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6Ese_IresColumn), dt760_029.N6Ese_IresColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The last read/write property follows the same pattern. Its getter also passes False, so
        ''' reading it gives the stored amount in the same form as the other plain getters.
        ''' </summary>
        Public Property N6Redd_Ires As Long
            Get
                Return Me.GetFieldlong(Me(dt760_029.N6Redd_IresColumn), dt760_029.N6Redd_IresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Like every other setter in the row, this one writes the value exactly as
                ' given. Nothing here changes the sign of the value or checks bridator range, so
                ' any rule on the sign of an amount has to be applied before assignment.
                Me.SetField(Of Long)(Me(dt760_029.N6Redd_IresColumn), Value, dt760_029.N6Redd_IresColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
