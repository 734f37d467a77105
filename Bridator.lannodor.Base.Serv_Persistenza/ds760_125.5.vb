Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds760_125
    Inherits DataSetBase
    Partial Public Class _760_125Row
        Inherits DataRowBase

        ''' <summary>
        ''' Gives typed Long access to the cells of one data row, with one property per column of
        ''' the table reached through dt760_125. Each getter hands three things to GetFieldlong from
        ''' the base class: the cell fetched with the row's default indexer, that column's name, and
        ''' a Boolean flag. Each setter hands the cell, the new value and the name to SetField. Most
        ''' columns appear twice, as a read-write property whose getter fixes the flag at False and
        ''' as a read-only overload where the caller chooses it. Nothing is cached, so each call
        ''' looks up the column on dt760_125 again and works on the row's current cell.
        ''' </summary>
        Public Property S_RitAcc() As Long

            Get
                ' Plain getters always pass False for the sign option, so S_RitAcc reads the same
                ' as S_RitAcc(False). Every parameterless property below keeps that rule, and any
                ' new one should too, so the two forms never disagree.
                Return GetFieldlong(Me(Me.dt760_125.S_RitAccColumn), Me.dt760_125.S_RitAccColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' The setter writes the Long unchanged and takes no sign option, whatever form was
                ' used to read it. The cell and the name come from the same column here too, and
                ' must stay paired.
                SetField(Me(Me.dt760_125.S_RitAccColumn), Value, Me.dt760_125.S_RitAccColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' S_RedEst has the same shape as S_RitAcc. The column object picks the cell and also
        ''' supplies the name. When copying this block for a new column, change both references in
        ''' the getter and both in the setter together, because a mismatch would read one column
        ''' while reporting another's name.
        ''' </summary>
        Public Property S_RedEst() As Long

            Get
                ' Me(column) finds the cell through the column object, not through a name string,
                ' so the lookup does not depend on how the column is spelled. The ColumnName
                ' argument is only what GetFieldlong receives alongside the cell.
                Return GetFieldlong(Me(Me.dt760_125.S_RedEstColumn), Me.dt760_125.S_RedEstColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' The argument order differs from the getter. SetField takes the cell first, the
                ' new value second and the name last, while GetFieldlong takes the name second.
                ' Keep this order when adding setters.
                SetField(Me(Me.dt760_125.S_RedEstColumn), Value, Me.dt760_125.S_RedEstColumn.ColumnName)
            End Set

        End Property

        Public Property S_ImpPagEst() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpPagEstColumn), Me.dt760_125.S_ImpPagEstColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_ImpPagEstColumn), Value, Me.dt760_125.S_ImpPagEstColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Overload resolution, traced: x = row.S_AccVers runs this getter, and row.S_AccVers = 5
        ''' runs the setter below with Value = 5. x = row.S_AccVers(True) skips both and runs the
        ''' read-only overload near the end of the class.
        ''' </summary>
        Public Property S_AccVers() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_AccVersColumn), Me.dt760_125.S_AccVersColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                ' The setter has no flag of its own. A value read through the read-only overload
                ' with True and then assigned back here is stored as that Long, whatever
                ' GetFieldlong did to produce it.
                SetField(Me(Me.dt760_125.S_AccVersColumn), Value, Me.dt760_125.S_AccVersColumn.ColumnName)
            End Set

        End Property

        Public Property S_AccCed() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_AccCedColumn), Me.dt760_125.S_AccCedColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_AccCedColumn), Value, Me.dt760_125.S_AccCedColumn.ColumnName)
            End Set

        End Property

        Public Property S_CreImpFondi() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_CreImpFondiColumn), Me.dt760_125.S_CreImpFondiColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_CreImpFondiColumn), Value, Me.dt760_125.S_CreImpFondiColumn.ColumnName)
            End Set

        End Property

        Public Property S_CreImpImpEst() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_CreImpImpEstColumn), Me.dt760_125.S_CreImpImpEstColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_CreImpImpEstColumn), Value, Me.dt760_125.S_CreImpImpEstColumn.ColumnName)
            End Set

        End Property

        Public Property S_AltCreImp() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_AltCreImpColumn), Me.dt760_125.S_AltCreImpColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_AltCreImpColumn), Value, Me.dt760_125.S_AltCreImpColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Although S_RedCFC_S ends in _S, this class has no property named S_RedCFC. It is a
        ''' column in its own right and is accessed like any other.
        ''' </summary>
        Public Property S_RedCFC_S() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RedCFC_SColumn), Me.dt760_125.S_RedCFC_SColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_RedCFC_SColumn), Value, Me.dt760_125.S_RedCFC_SColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' S_SalFinCFC_S also has no counterpart without the suffix here. It reads and writes only
        ''' S_SalFinCFC_SColumn.
        ''' </summary>
        Public Property S_SalFinCFC_S() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_SalFinCFC_SColumn), Me.dt760_125.S_SalFinCFC_SColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_SalFinCFC_SColumn), Value, Me.dt760_125.S_SalFinCFC_SColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' Fields ending in _S are separate columns from their counterparts without the suffix.
        ''' S_ImpPagEst_S never reads or writes S_ImpPagEstColumn, so setting one leaves the other
        ''' as it was.
        ''' </summary>
        Public Property S_ImpPagEst_S() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpPagEst_SColumn), Me.dt760_125.S_ImpPagEst_SColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_ImpPagEst_SColumn), Value, Me.dt760_125.S_ImpPagEst_SColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' S_ImpEstPrec_S is another _S column with no property in this class that lacks the
        ''' suffix.
        ''' </summary>
        Public Property S_ImpEstPrec_S() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpEstPrec_SColumn), Me.dt760_125.S_ImpEstPrec_SColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_ImpEstPrec_SColumn), Value, Me.dt760_125.S_ImpEstPrec_SColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' S_UtDistr_S and S_ImpUtDistr_S, further down, are two different columns despite their
        ''' similar names. Each property touches only its own column object.
        ''' </summary>
        Public Property S_UtDistr_S() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_UtDistr_SColumn), Me.dt760_125.S_UtDistr_SColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_UtDistr_SColumn), Value, Me.dt760_125.S_UtDistr_SColumn.ColumnName)
            End Set

        End Property

        Public Property S_ImpUtDistr_S() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpUtDistr_SColumn), Me.dt760_125.S_ImpUtDistr_SColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_ImpUtDistr_SColumn), Value, Me.dt760_125.S_ImpUtDistr_SColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' From here on the remaining read-write properties repeat the same getter and setter
        ''' pattern, each bound to its own column.
        ''' </summary>
        Public Property S_OnDetr() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_OnDetrColumn), Me.dt760_125.S_OnDetrColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_OnDetrColumn), Value, Me.dt760_125.S_OnDetrColumn.ColumnName)
            End Set

        End Property

        Public Property S_RispEne() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RispEneColumn), Me.dt760_125.S_RispEneColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_RispEneColumn), Value, Me.dt760_125.S_RispEneColumn.ColumnName)
            End Set

        End Property

        Public Property S_ZoneSis() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ZoneSisColumn), Me.dt760_125.S_ZoneSisColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_ZoneSisColumn), Value, Me.dt760_125.S_ZoneSisColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' S_Noleggio is the last read-write property. After it, only the flag-taking read-only
        ''' forms follow, starting with S_EccSoci, which has no read-write partner.
        ''' </summary>
        Public Property S_Noleggio() As Long

            Get
                Return GetFieldlong(Me(Me.dt760_125.S_NoleggioColumn), Me.dt760_125.S_NoleggioColumn.ColumnName, False)
            End Get

            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_125.S_NoleggioColumn), Value, Me.dt760_125.S_NoleggioColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' S_EccSoci is exposed only through this read-only overload, so this row class offers no
        ''' typed way to write it. The sign option passes unchanged to GetFieldlong, the same as for
        ''' every other field.
        ''' </summary>
        Public ReadOnly Property S_EccSoci(ByVal bolNegative As Boolean) As Long
            Get
                ' Because S_EccSoci has no parameterless form, a read has to name the flag, as in
                ' row.S_EccSoci(False). Writing row.S_EccSoci on its own does not compile.
                Return GetFieldlong(Me(Me.dt760_125.S_EccSociColumn), Me.dt760_125.S_EccSociColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This property shares bridator name with the read-write S_RitAcc above and differs only by the
        ''' Boolean parameter. Without an argument, Visual Basic picks the read-write property; with
        ''' one, it picks this read-only one. An assignment therefore compiles only when no argument
        ''' is given. The same holds for each pair below.
        ''' </summary>
        Public ReadOnly Property S_RitAcc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RitAccColumn), Me.dt760_125.S_RitAccColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Reading with True and with False fetches the same cell. Only the flag passed to
        ''' GetFieldlong differs, so any difference between the two results comes from GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S_RedEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RedEstColumn), Me.dt760_125.S_RedEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' This overload has no setter and calls only GetFieldlong, never SetField, so reading
        ''' through it writes nothing to the row from this class.
        ''' </summary>
        Public ReadOnly Property S_ImpPagEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpPagEstColumn), Me.dt760_125.S_ImpPagEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_AccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_AccVersColumn), Me.dt760_125.S_AccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_AccCed(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_AccCedColumn), Me.dt760_125.S_AccCedColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The cell, the column name and the flag are passed in the same order as in the
        ''' parameterless getter. Only the last argument changes, from the constant False to
        ''' bolNegative.
        ''' </summary>
        Public ReadOnly Property S_CreImpFondi(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_CreImpFondiColumn), Me.dt760_125.S_CreImpFondiColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_CreImpImpEst(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_CreImpImpEstColumn), Me.dt760_125.S_CreImpImpEstColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_AltCreImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_AltCreImpColumn), Me.dt760_125.S_AltCreImpColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' S_RedCFC_S(True) and S_RedCFC_S(False) both read S_RedCFC_SColumn, the same column the
        ''' read-write S_RedCFC_S writes.
        ''' </summary>
        Public ReadOnly Property S_RedCFC_S(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RedCFC_SColumn), Me.dt760_125.S_RedCFC_SColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_SalFinCFC_S(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_SalFinCFC_SColumn), Me.dt760_125.S_SalFinCFC_SColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The _S read-only overloads follow the same rule as the rest. The plain property passes
        ''' False, and this form passes the caller's choice.
        ''' </summary>
        Public ReadOnly Property S_ImpPagEst_S(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpPagEst_SColumn), Me.dt760_125.S_ImpPagEst_SColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_ImpEstPrec_S(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpEstPrec_SColumn), Me.dt760_125.S_ImpEstPrec_SColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The flag does not choose between S_UtDistr_SColumn and any other column. The column is
        ''' fixed and the flag goes straight through to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S_UtDistr_S(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_UtDistr_SColumn), Me.dt760_125.S_UtDistr_SColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_ImpUtDistr_S(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ImpUtDistr_SColumn), Me.dt760_125.S_ImpUtDistr_SColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each overload here must name the same column object as its read-write partner above.
        ''' Otherwise S_OnDetr(False) and S_OnDetr would read different cells while looking
        ''' equivalent.
        ''' </summary>
        Public ReadOnly Property S_OnDetr(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_OnDetrColumn), Me.dt760_125.S_OnDetrColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_RispEne(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_RispEneColumn), Me.dt760_125.S_RispEneColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public ReadOnly Property S_ZoneSis(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_ZoneSisColumn), Me.dt760_125.S_ZoneSisColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Adding a column means adding a parameterless read-write property and an overload like
        ''' this one, with the same column in every spot. If the overload is left out, a caller who
        ''' passes a flag gets a compile error.
        ''' </summary>
        Public ReadOnly Property S_Noleggio(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_125.S_NoleggioColumn), Me.dt760_125.S_NoleggioColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
