' Adds typed Long accessors to the nested row class of ds760_029, one pair of properties per
' column of dt760_029. Every read passes the row's raw cell value, the column's name and a Boolean
' to GetFieldlong. Every write passes the current cell value, the new Long and the column's name
' to SetField, so conversion and storage rules sit in those helpers and not here. Most columns
' have a read-write property plus a read-only overload taking bolNegative, and the plain getter is
' that overload with False fixed. Option Strict Off permits implicit narrowing and late binding
' throughout the file.
Option Strict Off
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class ds760_029
    Inherits DataSetBase

	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Partial Public Class _760_029Row
		Inherits DataRowBase

        '<SpuDa : long, SpuA : 20>
        Public Property N15DaRS() As Long
            Get
                ' Me(column) indexes the DataRow by column object and yields the stored Object,
                ' which is DBNull for an empty cell; GetFieldlong receives that raw value, the
                ' column name and a fixed False.
                Return GetFieldlong(Me(Me.dt760_029.N15DaRSColumn), Me.dt760_029.N15DaRSColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter hands SetField the cell's current value ahead of the new Long, so the
                ' helper sees both old and new; the property itself never assigns the cell.
                SetField(Me(Me.dt760_029.N15DaRSColumn), Value, Me.dt760_029.N15DaRSColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N15DaRS.get
        Public ReadOnly Property N15DaRS(ByVal bolNegative As Boolean) As Long
            Get
                ' VB picks this overload whenever an argument is supplied, so N15DaRS(True)
                ' forwards True while the plain getter fixes False; reading N15DaRS is the same
                ' call as N15DaRS(False).
                Return GetFieldlong(Me(Me.dt760_029.N15DaRSColumn), Me.dt760_029.N15DaRSColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N15DaRS.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 22>
        Public Property N15RitNonUt() As Long
            Get
                ' When copying this pattern, keep the column used by the indexer and the one whose
                ' ColumnName is passed identical, or the helper gets a value from one column and a
                ' name from another.
                Return GetFieldlong(Me(Me.dt760_029.N15RitNonUtColumn), Me.dt760_029.N15RitNonUtColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No range check happens here, so any Long a caller assigns reaches SetField as
                ' given.
                SetField(Me(Me.dt760_029.N15RitNonUtColumn), Value, Me.dt760_029.N15RitNonUtColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N15RitNonUt.get
        Public ReadOnly Property N15RitNonUt(ByVal bolNegative As Boolean) As Long
            Get
                ' Being ReadOnly, this overload cannot be assigned; writes must go through the
                ' parameterless N15RitNonUt.
                Return GetFieldlong(Me(Me.dt760_029.N15RitNonUtColumn), Me.dt760_029.N15RitNonUtColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N15RitNonUt.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 10>
        Public Property N15 As Long
            Get
                ' N15 is declared without empty parentheses, unlike bridator neighbours. VB treats both
                ' spellings the same, so N15(flag) still resolves to the read-only overload below,
                ' and plain N15 to the read-write property.
                Return GetFieldlong(Me(Me.dt760_029.N15Column), Me.dt760_029.N15Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the read-write N15 has a Set block, so a statement such as N15(True) = x
                ' does not compile.
                SetField(Me(Me.dt760_029.N15Column), Value, Me.dt760_029.N15Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N15.get
        Public ReadOnly Property N15(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is forwarded unchanged; what it alters in the returned Long is
                ' decided inside GetFieldlong.
                Return GetFieldlong(Me(Me.dt760_029.N15Column), Me.dt760_029.N15Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N15.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 10>
        Public Property N16() As Long
            Get
                ' dt760_029 and N16Column are resolved on every access rather than stored in the
                ' row, so each read fetches the column object afresh.
                Return GetFieldlong(Me(Me.dt760_029.N16Column), Me.dt760_029.N16Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N16Column), Value, Me.dt760_029.N16Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N16.get
        Public ReadOnly Property N16(ByVal bolNegative As Boolean) As Long
            Get
                ' Example: N16(False) and N16 make the identical GetFieldlong call with the same
                ' three arguments.
                Return GetFieldlong(Me(Me.dt760_029.N16Column), Me.dt760_029.N16Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N16.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 10>
        Public Property N17() As Long
            Get
                ' N17 differs from N16 only in the column it reads.
                Return GetFieldlong(Me(Me.dt760_029.N17Column), Me.dt760_029.N17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N17Column), Value, Me.dt760_029.N17Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N17.get
        Public ReadOnly Property N17(ByVal bolNegative As Boolean) As Long
            Get
                ' Callers that need the flagged reading of N17 must use this overload, because the
                ' property form cannot pass bolNegative.
                Return GetFieldlong(Me(Me.dt760_029.N17Column), Me.dt760_029.N17Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N17.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 10>
        Public Property N18Comp() As Long
            Get
                ' The name argument comes from the column object, not a string literal, so
                ' renaming the column in the table keeps the name passed to the helper in step.
                Return GetFieldlong(Me(Me.dt760_029.N18CompColumn), Me.dt760_029.N18CompColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning N18Comp touches only N18CompColumn; neighbouring N18 and N18Trust are
                ' separate columns and are not updated with it.
                SetField(Me(Me.dt760_029.N18CompColumn), Value, Me.dt760_029.N18CompColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N18Comp.get
        Public ReadOnly Property N18Comp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N18CompColumn), Me.dt760_029.N18CompColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N18Comp.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 10>
        Public Property N18Trust() As Long
            Get
                ' N18Trust reads its own column and shares no state with N18Comp or N18.
                Return GetFieldlong(Me(Me.dt760_029.N18TrustColumn), Me.dt760_029.N18TrustColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Long is 64-bit, so values from -9,223,372,036,854,775,808 to
                ' 9,223,372,036,854,775,807 compile here; any narrower limit must come from
                ' SetField or the column's type.
                SetField(Me(Me.dt760_029.N18TrustColumn), Value, Me.dt760_029.N18TrustColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N18Trust.get
        Public ReadOnly Property N18Trust(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N18TrustColumn), Me.dt760_029.N18TrustColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N18Trust.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 15>
        Public Property N18() As Long
            Get
                ' N18 uses N18Column, a different column from N18Comp and N18Trust despite the
                ' shared prefix.
                Return GetFieldlong(Me(Me.dt760_029.N18Column), Me.dt760_029.N18Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N18Column), Value, Me.dt760_029.N18Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N18.get
        Public ReadOnly Property N18(ByVal bolNegative As Boolean) As Long
            Get
                ' With bolNegative True, the call differs from the plain N18 getter only in its
                ' third argument.
                Return GetFieldlong(Me(Me.dt760_029.N18Column), Me.dt760_029.N18Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N18.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 20>
        Public Property N19_DaRH21() As Long
            Get
                ' Lookup binds to N19_DaRH21Column, with the underscore kept as it stands in the
                ' property name.
                Return GetFieldlong(Me(Me.dt760_029.N19_DaRH21Column), Me.dt760_029.N19_DaRH21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N19_DaRH21Column), Value, Me.dt760_029.N19_DaRH21Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19DARH21.get
        Public ReadOnly Property N19_DaRH21(ByVal bolNegative As Boolean) As Long
            Get
                ' This read-only overload shares N19_DaRH21's name and is told apart from it only
                ' by its Boolean argument.
                Return GetFieldlong(Me(Me.dt760_029.N19_DaRH21Column), Me.dt760_029.N19_DaRH21Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19DARH21.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 20>
        Public Property N19_DaRL4() As Long
            Get
                ' N19_DaRL4 and the later N22_DaRL4 read different columns, so a change meant for
                ' one must not be copied to the other by suffix.
                Return GetFieldlong(Me(Me.dt760_029.N19_DaRL4Column), Me.dt760_029.N19_DaRL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N19_DaRL4Column), Value, Me.dt760_029.N19_DaRL4Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19DARL4.get
        Public ReadOnly Property N19_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19_DaRL4Column), Me.dt760_029.N19_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19DARL4.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 25>
        Public Property N19Ecced() As Long
            Get
                ' N19Ecced reads through the same helper with False, like every parameterless
                ' getter here.
                Return GetFieldlong(Me(Me.dt760_029.N19EccedColumn), Me.dt760_029.N19EccedColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N19EccedColumn), Value, Me.dt760_029.N19EccedColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19Ecced.get
        Public ReadOnly Property N19Ecced(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19EccedColumn), Me.dt760_029.N19EccedColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19Ecced.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 80>
        Public Property N19DaCNM() As Long
            Get
                ' Each read indexes the row, so reading a row that has been deleted or detached
                ' from its table fails at the indexer before GetFieldlong runs.
                Return GetFieldlong(Me(Me.dt760_029.N19DaCNMColumn), Me.dt760_029.N19DaCNMColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The old value is read before SetField is called, so the indexer is evaluated
                ' even when the new Long equals what is stored.
                SetField(Me(Me.dt760_029.N19DaCNMColumn), Value, Me.dt760_029.N19DaCNMColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19DACNM.get
        Public ReadOnly Property N19DaCNM(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19DaCNMColumn), Me.dt760_029.N19DaCNMColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19DACNM.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 81>
        Public Property N19DaRV() As Long
            Get
                ' N19DaRV uses the same three-argument call shape; only the column changes.
                Return GetFieldlong(Me(Me.dt760_029.N19DaRVColumn), Me.dt760_029.N19DaRVColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N19DaRVColumn), Value, Me.dt760_029.N19DaRVColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19DARV.get
        Public ReadOnly Property N19DaRV(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19DaRVColumn), Me.dt760_029.N19DaRVColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19DARV.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 25>
        Public Property N19DiCui As Long
            Get
                ' N19DiCui is declared without empty parentheses, which VB treats the same as
                ' N19DiCui(), so overload resolution still works.
                Return GetFieldlong(Me(Me.dt760_029.N19DiCuiColumn), Me.dt760_029.N19DiCuiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N19DiCuiColumn), Value, Me.dt760_029.N19DiCuiColumn.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19DICUI.get
        Public ReadOnly Property N19DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19DiCuiColumn), Me.dt760_029.N19DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19DICUI.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 25>
        Public Property N19() As Long
            Get
                ' N19 reads N19Column, distinct from the N19-prefixed columns above.
                Return GetFieldlong(Me(Me.dt760_029.N19Column), Me.dt760_029.N19Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N19Column), Value, Me.dt760_029.N19Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N19.get
        Public ReadOnly Property N19(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N19Column), Me.dt760_029.N19Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N19.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 25>
        Public Property N20() As Long
            Get
                ' Like every getter here, N20 returns Long, so the property can never hand back
                ' Nothing or DBNull to its caller; how an empty cell becomes a number is
                ' GetFieldlong's business.
                Return GetFieldlong(Me(Me.dt760_029.N20Column), Me.dt760_029.N20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N20Column), Value, Me.dt760_029.N20Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N20.get
        Public ReadOnly Property N20(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N20Column), Me.dt760_029.N20Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N20.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 25>
        Public Property N21() As Long
            Get
                ' N21 repeats the plain getter pattern with a fixed False.
                Return GetFieldlong(Me(Me.dt760_029.N21Column), Me.dt760_029.N21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N21Column), Value, Me.dt760_029.N21Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N21.get
        Public ReadOnly Property N21(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N21Column), Me.dt760_029.N21Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N21.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 85>
        Public Property N22_DaRH22() As Long
            Get
                ' N22_DaRH22 reads its own column and is independent of N19_DaRH21.
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRH22Column), Me.dt760_029.N22_DaRH22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N22_DaRH22Column), Value, Me.dt760_029.N22_DaRH22Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N22DARH22.get
        Public ReadOnly Property N22_DaRH22(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRH22Column), Me.dt760_029.N22_DaRH22Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N22DARH22.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 75>
        Public Property N22_DaRL4() As Long
            Get
                ' N22_DaRL4 uses N22_DaRL4Column, not N19_DaRL4Column.
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRL4Column), Me.dt760_029.N22_DaRL4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                SetField(Me(Me.dt760_029.N22_DaRL4Column), Value, Me.dt760_029.N22_DaRL4Column.ColumnName)
            End Set
        End Property
        'SpuC:_760_029.N22DARL4.get
        Public ReadOnly Property N22_DaRL4(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag reaches GetFieldlong unchanged, the same as in every other overload
                ' here.
                Return GetFieldlong(Me(Me.dt760_029.N22_DaRL4Column), Me.dt760_029.N22_DaRL4Column.ColumnName, bolNegative)
            End Get
        End Property
        'SpuC:_760_029.N22DARL4.get
        '</SpuDa>

        '<SpuDa : long, SpuA : 75>
        Public Property N22DaRK17() As Long
            Get
                ' N22DaRK17 reads with a fixed False; a caller wanting another flag value has no
                ' overload to call for this column.
                Return GetFieldlong(Me(Me.dt760_029.N22DaRK17Column), Me.dt760_029.N22DaRK17Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Assigning N22DaRK17 passes the current cell, the new Long and the column name to
                ' SetField, like every other setter in this class.
                SetField(Me(Me.dt760_029.N22DaRK17Column), Value, Me.dt760_029.N22DaRK17Column.ColumnName)
            End Set
        End Property
	End Class

End Class
