Partial Public Class ds760_Obbligatori
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_034Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Every amount in this row follows the same pattern: a read/write property with the flag
        ''' fixed at False, then a read-only overload that takes the flag. When adding a column,
        ''' point both members at the same column, or the two reads will disagree.
        ''' </summary>
        Public Property I_ImpSosT105() As Decimal
            Get
                ' The parameterless getter always passes False as the negative-value flag. Callers
                ' that need the other treatment must use the overload that takes the flag.
                Return GetFieldDec(Me(dt760_034.I_ImpSosT105Column), dt760_034.I_ImpSosT105Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The row value and the column name must come from the same column. Mixing columns
                ' here would pair one column's value with another column's name.
                SetField(Me(dt760_034.I_ImpSosT105Column), Value, dt760_034.I_ImpSosT105Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same column as the parameterless I_ImpSosT105, so
        ''' I_ImpSosT105(False) returns the same value as I_ImpSosT105. It has no setter: the flag
        ''' affects only reads, and writes always go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property I_ImpSosT105(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag is passed to GetFieldDec unchanged, together with the current cell
                ' value and the column name. This property does nothing else with it, so how
                ' negative amounts are treated depends only on GetFieldDec.
                Return GetFieldDec(Me(dt760_034.I_ImpSosT105Column), dt760_034.I_ImpSosT105Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosQ62IAcc and I_ImpSosQ43IAcc differ only by the digits in their names and map to
        ''' separate columns of dt760_034. When copying a member pair for a new column, check that
        ''' every digit has been changed.
        ''' </summary>
        Public Property I_ImpSosQ62IAcc() As Decimal
            Get
                ' The cell is read through the row indexer using the DataColumn object, not its
                ' name. The name string is passed separately, only as an argument to GetFieldDec.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ62IAccColumn), dt760_034.I_ImpSosQ62IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField takes the cell's current content first, the new value second and the
                ' column name third. Every setter in this class uses that same argument order.
                SetField(Me(dt760_034.I_ImpSosQ62IAccColumn), Value, dt760_034.I_ImpSosQ62IAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is chosen whenever an argument is supplied, as in I_ImpSosQ62IAcc(True).
        ''' Without an argument, Visual Basic uses the read/write property above.
        ''' </summary>
        Public ReadOnly Property I_ImpSosQ62IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Only the third argument differs from the parameterless getter. Passing False
                ' gives GetFieldDec exactly the same three arguments that the other getter passes.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ62IAccColumn), dt760_034.I_ImpSosQ62IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosQ43IAcc() As Decimal
            Get
                ' This getter reads the same column as the flagged overload below. Called with
                ' False, both members send identical arguments to GetFieldDec.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ43IAccColumn), dt760_034.I_ImpSosQ43IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' I_ImpSosQ43IAccColumn is used both to fetch the cell and to supply its name.
                ' Renaming the column in dt760_034 therefore needs no edit here, as long as the
                ' column object stays the same.
                SetField(Me(dt760_034.I_ImpSosQ43IAccColumn), Value, dt760_034.I_ImpSosQ43IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosQ43IAcc(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag only reaches GetFieldDec. The stored cell is left untouched whatever
                ' value is passed.
                Return GetFieldDec(Me(dt760_034.I_ImpSosQ43IAccColumn), dt760_034.I_ImpSosQ43IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' No sign or range check is made at this level, so a negative Value reaches SetField
        ''' exactly as it was given.
        ''' </summary>
        Public Property I_EccVersVS() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_EccVersVSColumn), dt760_034.I_EccVersVSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is a Decimal, so an Integer argument widens to it implicitly. A Double
                ' argument is a narrowing conversion and compiles without a cast only when Option
                ' Strict is off.
                SetField(Me(dt760_034.I_EccVersVSColumn), Value, dt760_034.I_EccVersVSColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_EccVersVS(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag has no default value here, so a caller of this overload must always
                ' supply it.
                Return GetFieldDec(Me(dt760_034.I_EccVersVSColumn), dt760_034.I_EccVersVSColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The I_TassPlusv amounts (Ires, Magg, IntFin, SocConc, Add) are each stored in their own
        ''' column. This class keeps no running sum across them.
        ''' </summary>
        Public Property I_TassPlusvIres() As Decimal
            Get
                ' The five I_TassPlusv getters differ only in the column they pass. Reading
                ' I_TassPlusvIres never touches the other four cells.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvIresColumn), dt760_034.I_TassPlusvIresColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing I_TassPlusvIres leaves the other I_TassPlusv columns as they are. A
                ' caller that keeps them in step must set each one itself.
                SetField(Me(dt760_034.I_TassPlusvIresColumn), Value, dt760_034.I_TassPlusvIresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvIres(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Calling this with the flag set to True affects only this read; later reads
                ' through the parameterless property still pass False.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvIresColumn), dt760_034.I_TassPlusvIresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_TassPlusvMagg() As Decimal
            Get
                ' This getter has the same shape as I_TassPlusvIres but points at
                ' I_TassPlusvMaggColumn. Both the indexer argument and the name argument have to
                ' name that column.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvMaggColumn), dt760_034.I_TassPlusvMaggColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_TassPlusvMaggColumn), Value, dt760_034.I_TassPlusvMaggColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' I_TassPlusvMagg(False) and I_TassPlusvMagg pass identical arguments, so either can be
        ''' used when the default treatment is wanted.
        ''' </summary>
        Public ReadOnly Property I_TassPlusvMagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TassPlusvMaggColumn), dt760_034.I_TassPlusvMaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_TassPlusvIntFin() As Decimal
            Get
                ' The I_TassPlusvIntFin getter reads only its own cell. No other member of this
                ' row takes part in producing its result.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvIntFinColumn), dt760_034.I_TassPlusvIntFinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The current cell value is passed to SetField even though the caller only
                ' supplies the new one.
                SetField(Me(dt760_034.I_TassPlusvIntFinColumn), Value, dt760_034.I_TassPlusvIntFinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvIntFin(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TassPlusvIntFinColumn), dt760_034.I_TassPlusvIntFinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_TassPlusvSocConc() As Decimal
            Get
                ' As with the other I_TassPlusv getters, this property does no arithmetic; the
                ' result is whatever GetFieldDec returns for this column.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvSocConcColumn), dt760_034.I_TassPlusvSocConcColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' This setter writes I_TassPlusvSocConcColumn only. I_TassPlusvAdd below is
                ' unaffected.
                SetField(Me(dt760_034.I_TassPlusvSocConcColumn), Value, dt760_034.I_TassPlusvSocConcColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvSocConc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_TassPlusvSocConcColumn), dt760_034.I_TassPlusvSocConcColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_TassPlusvAdd() As Decimal
            Get
                ' I_TassPlusvAdd is the last of the five I_TassPlusv columns and follows the same
                ' pattern as the others.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvAddColumn), dt760_034.I_TassPlusvAddColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_TassPlusvAddColumn), Value, dt760_034.I_TassPlusvAddColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TassPlusvAdd(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Like every flagged overload in this row, this one is read-only, so an assignment
                ' such as I_TassPlusvAdd(True) = 5 will not compile.
                Return GetFieldDec(Me(dt760_034.I_TassPlusvAddColumn), dt760_034.I_TassPlusvAddColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosT is a separate column from I_ImpSosT105. Setting one never changes the other
        ''' through this class.
        ''' </summary>
        Public Property I_ImpSosT() As Decimal
            Get
                ' For example, after writing 10 to I_ImpSosT105, reading I_ImpSosT still returns
                ' its own earlier content, because the two getters pass different DataColumn
                ' objects.
                Return GetFieldDec(Me(dt760_034.I_ImpSosTColumn), dt760_034.I_ImpSosTColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosTColumn), Value, dt760_034.I_ImpSosTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of I_ImpSosT behaves the same way as I_ImpSosT105(bolNegative), but it
        ''' uses I_ImpSosTColumn.
        ''' </summary>
        Public ReadOnly Property I_ImpSosT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosTColumn), dt760_034.I_ImpSosTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_ImpSosM, I_ImpSosM4, I_ImpSosM5, I_ImpSosMSezII and I_ImpSosMRataI are independent
        ''' columns. No property here derives one from another, so each must be set on bridator own.
        ''' </summary>
        Public Property I_ImpSosM() As Decimal
            Get
                ' I_ImpSosM is the first of the I_ImpSosM columns listed in the summary above;
                ' this getter reads that one column only.
                Return GetFieldDec(Me(dt760_034.I_ImpSosMColumn), dt760_034.I_ImpSosMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Setting I_ImpSosM does not cascade into I_ImpSosM4, I_ImpSosM5, I_ImpSosMSezII
                ' or I_ImpSosMRataI.
                SetField(Me(dt760_034.I_ImpSosMColumn), Value, dt760_034.I_ImpSosMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosMColumn), dt760_034.I_ImpSosMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosM4() As Decimal
            Get
                ' I_ImpSosM4 and I_ImpSosM5 differ only by their final digit. When copying this
                ' pair, check that both column references in each line were changed together.
                Return GetFieldDec(Me(dt760_034.I_ImpSosM4Column), dt760_034.I_ImpSosM4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosM4Column), Value, dt760_034.I_ImpSosM4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosM4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosM4Column), dt760_034.I_ImpSosM4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosM5() As Decimal
            Get
                ' The I_ImpSosM5 getter passes False, exactly like the I_ImpSosM4 getter above.
                Return GetFieldDec(Me(dt760_034.I_ImpSosM5Column), dt760_034.I_ImpSosM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosM5Column), Value, dt760_034.I_ImpSosM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosM5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosM5Column), dt760_034.I_ImpSosM5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosMSezII() As Decimal
            Get
                ' The I_ImpSosMSezII getter is built the same way as the other amounts; only the
                ' column reference changes.
                Return GetFieldDec(Me(dt760_034.I_ImpSosMSezIIColumn), dt760_034.I_ImpSosMSezIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosMSezIIColumn), Value, dt760_034.I_ImpSosMSezIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosMSezII(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosMSezIIColumn), dt760_034.I_ImpSosMSezIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Ac1QuadroM sits among the I_ImpSosM members but is not one of the columns named in
        ''' their summary. It is read and written only through I_Ac1QuadroMColumn.
        ''' </summary>
        Public Property I_Ac1QuadroM() As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac1QuadroMColumn), dt760_034.I_Ac1QuadroMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing I_Ac1QuadroM has no effect on any I_ImpSosM column.
                SetField(Me(dt760_034.I_Ac1QuadroMColumn), Value, dt760_034.I_Ac1QuadroMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Ac1QuadroM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_Ac1QuadroMColumn), dt760_034.I_Ac1QuadroMColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_ImpSosMRataI() As Decimal
            Get
                ' I_ImpSosMRataI is the last of the independent I_ImpSosM columns; the getter
                ' reads that one cell only.
                Return GetFieldDec(Me(dt760_034.I_ImpSosMRataIColumn), dt760_034.I_ImpSosMRataIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt760_034.I_ImpSosMRataIColumn), Value, dt760_034.I_ImpSosMRataIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_ImpSosMRataI(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt760_034.I_ImpSosMRataIColumn), dt760_034.I_ImpSosMRataIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_TotAdegua is stored, not computed. Changing any other amount in this row does not
        ''' update it, so code that edits the components must set this total explicitly if it has to
        ''' match.
        ''' </summary>
        Public Property I_TotAdegua() As Decimal
            Get
                ' For example, after setting I_ImpSosM to 100 and I_ImpSosM4 to 50, this getter
                ' still returns whatever I_TotAdegua held before, not 150, because it reads only
                ' I_TotAdeguaColumn.
                Return GetFieldDec(Me(dt760_034.I_TotAdeguaColumn), dt760_034.I_TotAdeguaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' When the components change, assign the new total here; nothing else in the row
                ' writes this column.
                SetField(Me(dt760_034.I_TotAdeguaColumn), Value, dt760_034.I_TotAdeguaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotAdegua(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The flag changes only how GetFieldDec reads the stored total. The total itself
                ' is never recomputed on read.
                Return GetFieldDec(Me(dt760_034.I_TotAdeguaColumn), dt760_034.I_TotAdeguaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
