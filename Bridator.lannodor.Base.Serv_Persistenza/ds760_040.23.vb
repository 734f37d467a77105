Partial Public Class ds760_040
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _760_040Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' This column has only this read-only, parameterized form, and no setter is declared for
        ''' it in this class. It cannot be assigned through a typed property of the row. The
        ''' bolNegative argument is passed unchanged to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property NumRighiUlt(ByVal bolNegative As Boolean) As Long
            Get
                ' GetFieldlong receives whatever the row's default indexer returns for
                ' NumRighiUltColumn at the moment of the call, together with that column's name
                ' and the caller's flag.
                Return GetFieldlong(Me(dt760_040.NumRighiUltColumn), dt760_040.NumRighiUltColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Every numeric column uses the same pattern: a read/write property with no arguments,
        ''' plus a read-only overload that takes bolNegative. All column references in both forms
        ''' must name the same column. Otherwise a value written through one form would be read back
        ''' from a different column.
        ''' </summary>
        Public Property NumRighi1UltUnica() As Long
            Get
                ' This getter always passes False, so NumRighi1UltUnica returns the same as
                ' NumRighi1UltUnica(False). Calling code that needs the True behaviour must use
                ' the overload explicitly.
                Return GetFieldlong(Me(dt760_040.NumRighi1UltUnicaColumn), dt760_040.NumRighi1UltUnicaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value goes to SetField as given. The bolNegative option affects reads only
                ' and plays no part when writing.
                SetField(Me(dt760_040.NumRighi1UltUnicaColumn), value, dt760_040.NumRighi1UltUnicaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Because this overload is declared ReadOnly, an assignment such as row.NumRighi1UltUnica
        ''' = 5 always resolves to the parameterless property. This form is the only typed way to
        ''' read the column with bolNegative set to True.
        ''' </summary>
        Public ReadOnly Property NumRighi1UltUnica(ByVal bolNegative As Boolean) As Long
            Get
                ' Both overloads use the single NumRighi1UltUnicaColumn. So
                ' row.NumRighi1UltUnica(True) reads the same stored cell that the parameterless
                ' setter writes, and only the flag handed to GetFieldlong differs.
                Return GetFieldlong(Me(dt760_040.NumRighi1UltUnicaColumn), dt760_040.NumRighi1UltUnicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A write such as row.MaggComp = 120 hands 120 to SetField. A later read of row.MaggComp
        ''' passes that cell to GetFieldlong with False.
        ''' </summary>
        Public Property MaggComp() As Long
            Get
                ' The literal False makes row.MaggComp and row.MaggComp(False) interchangeable
                ' reads. Changing this literal would change the result for every caller that uses
                ' the parameterless form.
                Return GetFieldlong(Me(dt760_040.MaggCompColumn), dt760_040.MaggCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives three arguments in this order: the cell value currently
                ' returned by the row's indexer, the new value, and the column name.
                SetField(Me(dt760_040.MaggCompColumn), value, dt760_040.MaggCompColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers reach this form only by supplying the argument, as in row.MaggComp(True).
        ''' Without it, the compiler binds to the read/write property above.
        ''' </summary>
        Public ReadOnly Property MaggComp(ByVal bolNegative As Boolean) As Long
            Get
                ' The column object is fetched twice, once to index the row and once for its
                ' ColumnName. Both fetches name MaggCompColumn, so the name passed always matches
                ' the cell being read.
                Return GetFieldlong(Me(dt760_040.MaggCompColumn), dt760_040.MaggCompColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Retrperdip is typed as Long, a 64-bit integer. The setter therefore accepts any whole
        ''' number in that range, and this class does no narrowing.
        ''' </summary>
        Public Property Retrperdip() As Long
            Get
                ' The result is whatever GetFieldlong returns for this cell with the flag False;
                ' nothing further is done to it here.
                Return GetFieldlong(Me(dt760_040.RetrperdipColumn), dt760_040.RetrperdipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No range check or conversion happens before SetField, so a negative value such
                ' as -40 is passed on exactly as given.
                SetField(Me(dt760_040.RetrperdipColumn), value, dt760_040.RetrperdipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' bolNegative is forwarded unchanged, so this overload adds no logic of its own beyond
        ''' letting the caller choose the flag.
        ''' </summary>
        Public ReadOnly Property Retrperdip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.RetrperdipColumn), dt760_040.RetrperdipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The ReddAssLavDip pair refers to ReddAssLavDipColumn six times across the getter, setter
        ''' and overload. Renaming or replacing that column means updating all six references.
        ''' </summary>
        Public Property ReddAssLavDip() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ReddAssLavDipColumn), dt760_040.ReddAssLavDipColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' This setter is the only typed write path for ReddAssLavDip, because the overload
                ' below is read-only.
                SetField(Me(dt760_040.ReddAssLavDipColumn), value, dt760_040.ReddAssLavDipColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reading row.ReddAssLavDip(False) gives the same result as the parameterless getter,
        ''' since both calls reach GetFieldlong with identical arguments.
        ''' </summary>
        Public ReadOnly Property ReddAssLavDip(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ReddAssLavDipColumn), dt760_040.ReddAssLavDipColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As an example round trip, row.ReddLavAutExArt67 = 7 sends 7 to SetField. Reading
        ''' row.ReddLavAutExArt67(False) afterwards hands the cell back to GetFieldlong with False.
        ''' </summary>
        Public Property ReddLavAutExArt67() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ReddLavAutExArt67Column), dt760_040.ReddLavAutExArt67Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The column name travels with the value so SetField has both the cell and its
                ' name, as in every setter of this row.
                SetField(Me(dt760_040.ReddLavAutExArt67Column), value, dt760_040.ReddLavAutExArt67Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that pass True here get GetFieldlong's result for that flag; the parameterless
        ''' getter never requests it.
        ''' </summary>
        Public ReadOnly Property ReddLavAutExArt67(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ReddLavAutExArt67Column), dt760_040.ReddLavAutExArt67Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValProdNetta keeps its write and both reads on ValProdNettaColumn, so no typed path can
        ''' store a value in one column and read it from another.
        ''' </summary>
        Public Property ValProdNetta() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdNettaColumn), dt760_040.ValProdNettaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValProdNettaColumn), value, dt760_040.ValProdNettaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs from the getter above only in taking the flag from the caller
        ''' instead of fixing it at False.
        ''' </summary>
        Public ReadOnly Property ValProdNetta(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdNettaColumn), dt760_040.ValProdNettaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is a text column read through GetFieldString. Unlike the numeric columns it has no
        ''' bolNegative overload, so this single read/write property is bridator only typed access.
        ''' </summary>
        Public Property Semplif() As String
            Get
                ' GetFieldString takes only the cell and the column name, so no flag affects how
                ' Semplif is read.
                Return GetFieldString(Me(dt760_040.SemplifColumn), dt760_040.SemplifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The String is passed to SetField as given. This class adds no length or content
                ' check, and a Nothing value is handed on unchanged.
                SetField(Me(dt760_040.SemplifColumn), value, dt760_040.SemplifColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ValprodVar returns to the Long pattern after the one String column. The order of
        ''' properties in the class has no effect on how any column is read or written.
        ''' </summary>
        Public Property ValprodVar() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValprodVarColumn), dt760_040.ValprodVarColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValprodVarColumn), value, dt760_040.ValprodVarColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValprodVar(ByVal bolNegative As Boolean) As Long
            Get
                ' As with the other overloads, the row's indexer supplies the cell and the flag
                ' comes straight from the caller.
                Return GetFieldlong(Me(dt760_040.ValprodVarColumn), dt760_040.ValprodVarColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IE34DaCont and IE34DaRg use separate column objects. When a pair like this is copied to
        ''' create another, every column reference must be changed, or both pairs would touch the
        ''' same cell.
        ''' </summary>
        Public Property IE34DaCont() As Long
            Get
                Return GetFieldlong(Me(dt760_040.IE34DaContColumn), dt760_040.IE34DaContColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Only IE34DaContColumn is named here, matching the getter and the overload, so
                ' writes and reads stay on one column.
                SetField(Me(dt760_040.IE34DaContColumn), value, dt760_040.IE34DaContColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IE34DaCont(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.IE34DaContColumn), dt760_040.IE34DaContColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' IE34DaRg repeats the IE34DaCont layout, with every reference pointing at IE34DaRgColumn
        ''' instead.
        ''' </summary>
        Public Property IE34DaRg() As Long
            Get
                Return GetFieldlong(Me(dt760_040.IE34DaRgColumn), dt760_040.IE34DaRgColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.IE34DaRgColumn), value, dt760_040.IE34DaRgColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IE34DaRg(ByVal bolNegative As Boolean) As Long
            Get
                ' Reading with True here and with False through the getter hands GetFieldlong the
                ' same cell, so any difference comes from the flag alone.
                Return GetFieldlong(Me(dt760_040.IE34DaRgColumn), dt760_040.IE34DaRgColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValprodForf follows the same Long pattern: a write goes to SetField, and a read without
        ''' an argument uses False.
        ''' </summary>
        Public Property ValprodForf() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValprodForfColumn), dt760_040.ValprodForfColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValprodForfColumn), value, dt760_040.ValprodForfColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValprodForf(ByVal bolNegative As Boolean) As Long
            Get
                ' There is no setter in this overload, so assigning with an argument, as in
                ' row.ValprodForf(True) = 3, does not compile.
                Return GetFieldlong(Me(dt760_040.ValprodForfColumn), dt760_040.ValprodForfColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CorrAgrM1, AcqxProdM1 and ValProdAgrM1 form a group that is repeated below with M2
        ''' names. Each property reads and writes only the column object carrying its own suffix.
        ''' </summary>
        Public Property CorrAgrM1() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CorrAgrM1Column), dt760_040.CorrAgrM1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.CorrAgrM1Column), value, dt760_040.CorrAgrM1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CorrAgrM1(ByVal bolNegative As Boolean) As Long
            Get
                ' The M1 suffix appears in both column references, so this overload and the getter
                ' above read the same cell.
                Return GetFieldlong(Me(dt760_040.CorrAgrM1Column), dt760_040.CorrAgrM1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AcqxProdM1 writes through SetField and reads through GetFieldlong exactly like
        ''' CorrAgrM1, differing only in the column object.
        ''' </summary>
        Public Property AcqxProdM1() As Long
            Get
                Return GetFieldlong(Me(dt760_040.AcqxProdM1Column), dt760_040.AcqxProdM1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.AcqxProdM1Column), value, dt760_040.AcqxProdM1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AcqxProdM1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.AcqxProdM1Column), dt760_040.AcqxProdM1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValProdAgrM1 closes the M1 group; its three accessors all name ValProdAgrM1Column.
        ''' </summary>
        Public Property ValProdAgrM1() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdAgrM1Column), dt760_040.ValProdAgrM1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValProdAgrM1Column), value, dt760_040.ValProdAgrM1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdAgrM1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdAgrM1Column), dt760_040.ValProdAgrM1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The M2 group repeats the M1 accessors line for line, with only the column objects
        ''' changed. Any change to how one group reads or writes must be made to the other by hand.
        ''' </summary>
        Public Property CorrAgrM2() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CorrAgrM2Column), dt760_040.CorrAgrM2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.CorrAgrM2Column), value, dt760_040.CorrAgrM2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CorrAgrM2(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True reads CorrAgrM2Column with that flag, independently of what
                ' CorrAgrM1 holds.
                Return GetFieldlong(Me(dt760_040.CorrAgrM2Column), dt760_040.CorrAgrM2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AcqxProdM2 mirrors AcqxProdM1, with AcqxProdM2Column in every reference.
        ''' </summary>
        Public Property AcqxProdM2() As Long
            Get
                Return GetFieldlong(Me(dt760_040.AcqxProdM2Column), dt760_040.AcqxProdM2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.AcqxProdM2Column), value, dt760_040.AcqxProdM2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AcqxProdM2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.AcqxProdM2Column), dt760_040.AcqxProdM2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ValProdAgrM2 is the last member of the M2 group and follows the same read/write plus
        ''' overload pattern.
        ''' </summary>
        Public Property ValProdAgrM2() As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdAgrM2Column), dt760_040.ValProdAgrM2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.ValProdAgrM2Column), value, dt760_040.ValProdAgrM2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ValProdAgrM2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.ValProdAgrM2Column), dt760_040.ValProdAgrM2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CompProfArtc1 reads with False by default, like the other parameterless getters in this
        ''' row.
        ''' </summary>
        Public Property CompProfArtc1() As Long
            Get
                Return GetFieldlong(Me(dt760_040.CompProfArtc1Column), dt760_040.CompProfArtc1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dt760_040.CompProfArtc1Column), value, dt760_040.CompProfArtc1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property CompProfArtc1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dt760_040.CompProfArtc1Column), dt760_040.CompProfArtc1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' RettCompensi is the last column here. A column added after it would need both the
        ''' read/write property and the bolNegative overload, as most Long columns in this row have.
        ''' </summary>
        Public Property RettCompensi() As Long
            Get
                Return GetFieldlong(Me(dt760_040.RettCompensiColumn), dt760_040.RettCompensiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' As in every setter of this row, the new value is not inspected before SetField
                ' receives it.
                SetField(Me(dt760_040.RettCompensiColumn), value, dt760_040.RettCompensiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property RettCompensi(ByVal bolNegative As Boolean) As Long
            Get
                ' The overload ends the row's typed accessors; like the others, it returns
                ' GetFieldlong's result for the stored cell and the caller's flag.
                Return GetFieldlong(Me(dt760_040.RettCompensiColumn), dt760_040.RettCompensiColumn.ColumnName, bolNegative)
            End Get
        End Property
    End Class

End Class
