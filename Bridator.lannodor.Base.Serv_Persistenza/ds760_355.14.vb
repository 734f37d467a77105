Partial Public Class ds760_355
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _760_355Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' F41_Sval_106TOT is declared twice, as a VB property overload pair told apart by argument
        ''' count. A bare row.F41_Sval_106TOT resolves to this read/write form, while
        ''' row.F41_Sval_106TOT(True) or row.F41_Sval_106TOT(False) resolves to the ReadOnly form
        ''' below.
        ''' </summary>
        Public Property F41_Sval_106TOT() As Long
            Get
                ' The plain getter always passes False, so it never applies the sign rule.
                ' Changing this literal would change every caller that uses the parameterless
                ' form.
                Return Me.GetFieldlong(Me(dt760_355.F41_Sval_106TOTColumn), dt760_355.F41_Sval_106TOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No sign flag exists on the write path. The sign rule only affects how a value is
                ' read back, never what is stored. The column name is passed alongside the cell so
                ' the base SetField gets both.
                Me.SetField(Me(dt760_355.F41_Sval_106TOTColumn), Value, dt760_355.F41_Sval_106TOTColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as the property above. Calling it with False gives
        ''' the same result as the plain getter. It is ReadOnly, so writes always go through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property F41_Sval_106TOT(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's flag is passed to GetFieldlong unchanged. Whatever the
                ' negative-sign rule does is decided in the base class, not in this row.
                Return Me.GetFieldlong(Me(dt760_355.F41_Sval_106TOTColumn), dt760_355.F41_Sval_106TOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount follows the same pattern as F41_Sval_106TOT: a read/write property plus a
        ''' ReadOnly overload taking bolNegative, both bound to one column object. When adding or
        ''' renaming a field, keep the two accessors on the same column, or signed and unsigned
        ''' reads will disagree.
        ''' </summary>
        Public Property F42_RisSinistriC3() As Long
            Get
                ' Me(column) is the DataRow indexer keyed by the column object. The raw cell,
                ' which is DBNull.Value for a field never set, is handed to GetFieldlong as it is,
                ' and turning it into a Long is left entirely to that base method.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisSinistriC3Column), dt760_355.F42_RisSinistriC3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The column name comes from ColumnName at run time rather than from a string
                ' literal. Renaming the column in its table therefore keeps the name given to
                ' SetField in step without editing this setter.
                Me.SetField(Me(dt760_355.F42_RisSinistriC3Column), Value, dt760_355.F42_RisSinistriC3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' bolNegative is not Optional, so this overload is chosen only when an argument is
        ''' written. Leaving the argument out always lands on the read/write property above.
        ''' </summary>
        Public ReadOnly Property F42_RisSinistriC3(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag is a parameter rather than a literal, so a caller can choose the sign
                ' handling at run time, for example by reading several amounts in one loop with
                ' one shared flag variable.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisSinistriC3Column), dt760_355.F42_RisSinistriC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F42_RisSinistriPerPr() As Long
            Get
                ' Nothing is cached in the row. Each get repeats the column lookup and the
                ' GetFieldlong call, so a change made through the DataTable or through another
                ' reference to this row shows up on the next read.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisSinistriPerPrColumn), dt760_355.F42_RisSinistriPerPrColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Each setter writes only its own column and none reads another field, so the
                ' order in which callers assign these amounts does not matter to this class.
                Me.SetField(Me(dt760_355.F42_RisSinistriPerPrColumn), Value, dt760_355.F42_RisSinistriPerPrColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F42_RisSinistriPerPr(ByVal bolNegative As Boolean) As Long
            Get
                ' Only a True argument can make this read differ from the plain getter. If a sign
                ' looks wrong, comparing this call with row.F42_RisSinistriPerPr shows whether the
                ' sign rule in GetFieldlong is involved.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisSinistriPerPrColumn), dt760_355.F42_RisSinistriPerPrColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F42_RisTecniche_c3() As Long
            Get
                ' The column object is fetched from dt760_355 on every access. This row keeps no
                ' reference of its own and always uses whichever column that member returns at
                ' that moment.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisTecniche_c3Column), dt760_355.F42_RisTecniche_c3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Value is a 64-bit signed Long. A Decimal or Double outside the Long range fails
                ' with an OverflowException when it is converted at the call site, before this
                ' setter runs.
                Me.SetField(Me(dt760_355.F42_RisTecniche_c3Column), Value, dt760_355.F42_RisTecniche_c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F42_RisTecniche_c3(ByVal bolNegative As Boolean) As Long
            Get
                ' The ReadOnly overload has no Set block, so an assignment such as
                ' row.F42_RisTecniche_c3(True) = 5 is rejected by the compiler rather than failing
                ' at run time.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisTecniche_c3Column), dt760_355.F42_RisTecniche_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This total is stored in bridator own column and is not computed here from F42_RisSinistriC3
        ''' or F42_RisSinistriPerPr. Setting those fields leaves this value unchanged.
        ''' </summary>
        Public Property F42_RisSinistriTOT() As Long
            Get
                ' A caller must assign the total after changing its parts. For example, after
                ' setting C3 to 100 and PerPr to 50, this getter still reads whatever the TOT cell
                ' held before, not 150.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisSinistriTOTColumn), dt760_355.F42_RisSinistriTOTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No check against the parts happens in this row. Storing 150, 0 or a negative
                ' total is passed to SetField like any other value.
                Me.SetField(Me(dt760_355.F42_RisSinistriTOTColumn), Value, dt760_355.F42_RisSinistriTOTColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F42_RisSinistriTOT(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here changes only how the total cell is read. The reads of C3 and
                ' PerPr keep their own flag arguments.
                Return Me.GetFieldlong(Me(dt760_355.F42_RisSinistriTOTColumn), dt760_355.F42_RisSinistriTOTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The C1, C2 and C4 representation-expense fields are three independent columns. Nothing
        ''' in this row links them or fills in a C3.
        ''' </summary>
        Public Property F43_SpRapprDedC1() As Long
            Get
                ' Reading C1 touches only the C1 cell, so a C2 or C4 cell that is unset cannot
                ' affect this result.
                Return Me.GetFieldlong(Me(dt760_355.F43_SpRapprDedC1Column), dt760_355.F43_SpRapprDedC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F43_SpRapprDedC1Column), Value, dt760_355.F43_SpRapprDedC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43_SpRapprDedC1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F43_SpRapprDedC1Column), dt760_355.F43_SpRapprDedC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F43_SpRapprDedC2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F43_SpRapprDedC2Column), dt760_355.F43_SpRapprDedC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F43_SpRapprDedC2Column), Value, dt760_355.F43_SpRapprDedC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43_SpRapprDedC2(ByVal bolNegative As Boolean) As Long
            Get
                ' A True flag here signs only the C2 read. A caller who wants all three C fields
                ' read with the sign rule must pass True to each of the C1, C2 and C4 overloads.
                Return Me.GetFieldlong(Me(dt760_355.F43_SpRapprDedC2Column), dt760_355.F43_SpRapprDedC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F43_SpRapprDedC4() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F43_SpRapprDedC4Column), dt760_355.F43_SpRapprDedC4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F43_SpRapprDedC4Column), Value, dt760_355.F43_SpRapprDedC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F43_SpRapprDedC4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F43_SpRapprDedC4Column), dt760_355.F43_SpRapprDedC4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F44_ProvNoCompUnico is the only F44 field in this row. No total or sibling column has to
        ''' be kept in step with it.
        ''' </summary>
        Public Property F44_ProvNoCompUnico() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F44_ProvNoCompUnicoColumn), dt760_355.F44_ProvNoCompUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F44_ProvNoCompUnicoColumn), Value, dt760_355.F44_ProvNoCompUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F44_ProvNoCompUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F44_ProvNoCompUnicoColumn), dt760_355.F44_ProvNoCompUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Adding another field of this kind means copying all four accessor blocks and changing
        ''' every column reference. A missed reference would leave this getter and setter working on
        ''' different cells.
        ''' </summary>
        Public Property F45_DiffCambiDim() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F45_DiffCambiDimColumn), dt760_355.F45_DiffCambiDimColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F45_DiffCambiDimColumn), Value, dt760_355.F45_DiffCambiDimColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F45_DiffCambiDim(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F45_DiffCambiDimColumn), dt760_355.F45_DiffCambiDimColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _Blac and _Unic members are two separate columns. Writing one leaves the other
        ''' untouched, and neither is derived from the other here.
        ''' </summary>
        Public Property F46_PlusvPartEs_Blac() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F46_PlusvPartEs_BlacColumn), dt760_355.F46_PlusvPartEs_BlacColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F46_PlusvPartEs_BlacColumn), Value, dt760_355.F46_PlusvPartEs_BlacColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F46_PlusvPartEs_Blac(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F46_PlusvPartEs_BlacColumn), dt760_355.F46_PlusvPartEs_BlacColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F46_PlusvPartEs_Unic() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F46_PlusvPartEs_UnicColumn), dt760_355.F46_PlusvPartEs_UnicColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F46_PlusvPartEs_UnicColumn), Value, dt760_355.F46_PlusvPartEs_UnicColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F46_PlusvPartEs_Unic(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F46_PlusvPartEs_UnicColumn), dt760_355.F46_PlusvPartEs_UnicColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The three F47 columns each hold their own value. This row has no F47 total, so any sum
        ''' of them has to be formed by callers.
        ''' </summary>
        Public Property F47_DivEsclusi_Black() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F47_DivEsclusi_BlackColumn), dt760_355.F47_DivEsclusi_BlackColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F47_DivEsclusi_BlackColumn), Value, dt760_355.F47_DivEsclusi_BlackColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F47_DivEsclusi_Black(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F47_DivEsclusi_BlackColumn), dt760_355.F47_DivEsclusi_BlackColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F47_IntEsclusi_Black() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F47_IntEsclusi_BlackColumn), dt760_355.F47_IntEsclusi_BlackColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F47_IntEsclusi_BlackColumn), Value, dt760_355.F47_IntEsclusi_BlackColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F47_IntEsclusi_Black(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F47_IntEsclusi_BlackColumn), dt760_355.F47_IntEsclusi_BlackColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The matching Div prefix does not tie this field to F47_DivEsclusi_Black. The _Unico and
        ''' _Black suffixes name different columns, each with its own accessors.
        ''' </summary>
        Public Property F47_DivEsclusi_Unico() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F47_DivEsclusi_UnicoColumn), dt760_355.F47_DivEsclusi_UnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F47_DivEsclusi_UnicoColumn), Value, dt760_355.F47_DivEsclusi_UnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F47_DivEsclusi_Unico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F47_DivEsclusi_UnicoColumn), dt760_355.F47_DivEsclusi_UnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The read path is the same GetFieldlong call used by every other amount here, so its
        ''' handling of unset cells and signs matches the rest of the row.
        ''' </summary>
        Public Property F48_UtiPrivUnico() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F48_UtiPrivUnicoColumn), dt760_355.F48_UtiPrivUnicoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F48_UtiPrivUnicoColumn), Value, dt760_355.F48_UtiPrivUnicoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F48_UtiPrivUnico(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F48_UtiPrivUnicoColumn), dt760_355.F48_UtiPrivUnicoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' All amounts are typed Long, so any value assigned through these setters is a whole
        ''' number by the time it reaches SetField.
        ''' </summary>
        Public Property F50_BonusCapEsente() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F50_BonusCapEsenteColumn), dt760_355.F50_BonusCapEsenteColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A Long such as 2500 reaches SetField with its type unchanged. How it is stored
                ' then depends on SetField and on the DataType of the column.
                Me.SetField(Me(dt760_355.F50_BonusCapEsenteColumn), Value, dt760_355.F50_BonusCapEsenteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F50_BonusCapEsente(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F50_BonusCapEsenteColumn), dt760_355.F50_BonusCapEsenteColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F50_BonusCapEsente and F50_PatentBox_c2 share the F50 prefix but are separate columns
        ''' with no link between them in this row.
        ''' </summary>
        Public Property F50_PatentBox_c2() As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F50_PatentBox_c2Column), dt760_355.F50_PatentBox_c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me(dt760_355.F50_PatentBox_c2Column), Value, dt760_355.F50_PatentBox_c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F50_PatentBox_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(dt760_355.F50_PatentBox_c2Column), dt760_355.F50_PatentBox_c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
